' Form logic that draws the 49 number balls, fetches and shows next-draw news, loads saved
' settings from the registry, and scrolls a news ticker. loadSetting reads the ball style and
' picks the "on" and "off" image lists, then calls loadBallImage, which indexes into those lists.
' Settings live under a writable application key below HKEY_LOCAL_MACHINE\SOFTWARE, with filters
' in a Filters subkey. nextDrawInformation reads one line from a web file, turns it into a Chinese
' news caption for grpNews, and stores the next draw's month and day in form fields. The ball
' images, proxy settings and prize values are form-level state shared with other parts of the
' form.
Option Explicit On
Imports System.Text
Imports System.Math
Imports System.Drawing.Printing
Imports System.Net
Imports Microsoft.Win32

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets each ball picture from its state, using the "off" list when unset and the "on" list
    ''' when set. Requires imageButtonOff and imageButtonOn to hold at least 49 images each, so
    ''' loadSetting must assign them before this runs.
    ''' </summary>
    Sub loadBallImage()

        ' Selection checkboxes use a zero-based image index one less than the ball number:
        ' chkBall1 uses image 0 and chkBall49 uses image 48.
        If chkBall1.Checked = False Then
            chkBall1.Image = imageButtonOff.Images(0)
        Else
            chkBall1.Image = imageButtonOn.Images(0)
        End If

        If chkBall2.Checked = False Then
            chkBall2.Image = imageButtonOff.Images(1)
        Else
            chkBall2.Image = imageButtonOn.Images(1)
        End If

        If chkBall3.Checked = False Then
            chkBall3.Image = imageButtonOff.Images(2)
        Else
            chkBall3.Image = imageButtonOn.Images(2)
        End If

        If chkBall4.Checked = False Then
            chkBall4.Image = imageButtonOff.Images(3)
        Else
            chkBall4.Image = imageButtonOn.Images(3)
        End If

        If chkBall5.Checked = False Then
            chkBall5.Image = imageButtonOff.Images(4)
        Else
            chkBall5.Image = imageButtonOn.Images(4)
        End If

        If chkBall6.Checked = False Then
            chkBall6.Image = imageButtonOff.Images(5)
        Else
            chkBall6.Image = imageButtonOn.Images(5)
        End If

        If chkBall7.Checked = False Then
            chkBall7.Image = imageButtonOff.Images(6)
        Else
            chkBall7.Image = imageButtonOn.Images(6)
        End If

        If chkBall8.Checked = False Then
            chkBall8.Image = imageButtonOff.Images(7)
        Else
            chkBall8.Image = imageButtonOn.Images(7)
        End If

        If chkBall9.Checked = False Then
            chkBall9.Image = imageButtonOff.Images(8)
        Else
            chkBall9.Image = imageButtonOn.Images(8)
        End If

        If chkBall10.Checked = False Then
            chkBall10.Image = imageButtonOff.Images(9)
        Else
            chkBall10.Image = imageButtonOn.Images(9)
        End If

        If chkBall11.Checked = False Then
            chkBall11.Image = imageButtonOff.Images(10)
        Else
            chkBall11.Image = imageButtonOn.Images(10)
        End If

        If chkBall12.Checked = False Then
            chkBall12.Image = imageButtonOff.Images(11)
        Else
            chkBall12.Image = imageButtonOn.Images(11)
        End If

        If chkBall13.Checked = False Then
            chkBall13.Image = imageButtonOff.Images(12)
        Else
            chkBall13.Image = imageButtonOn.Images(12)
        End If

        If chkBall14.Checked = False Then
            chkBall14.Image = imageButtonOff.Images(13)
        Else
            chkBall14.Image = imageButtonOn.Images(13)
        End If

        If chkBall15.Checked = False Then
            chkBall15.Image = imageButtonOff.Images(14)
        Else
            chkBall15.Image = imageButtonOn.Images(14)
        End If

        If chkBall16.Checked = False Then
            chkBall16.Image = imageButtonOff.Images(15)
        Else
            chkBall16.Image = imageButtonOn.Images(15)
        End If

        If chkBall17.Checked = False Then
            chkBall17.Image = imageButtonOff.Images(16)
        Else
            chkBall17.Image = imageButtonOn.Images(16)
        End If

        If chkBall18.Checked = False Then
            chkBall18.Image = imageButtonOff.Images(17)
        Else
            chkBall18.Image = imageButtonOn.Images(17)
        End If

        If chkBall19.Checked = False Then
            chkBall19.Image = imageButtonOff.Images(18)
        Else
            chkBall19.Image = imageButtonOn.Images(18)
        End If

        If chkBall20.Checked = False Then
            chkBall20.Image = imageButtonOff.Images(19)
        Else
            chkBall20.Image = imageButtonOn.Images(19)
        End If

        If chkBall21.Checked = False Then
            chkBall21.Image = imageButtonOff.Images(20)
        Else
            chkBall21.Image = imageButtonOn.Images(20)
        End If

        If chkBall22.Checked = False Then
            chkBall22.Image = imageButtonOff.Images(21)
        Else
            chkBall22.Image = imageButtonOn.Images(21)
        End If

        If chkBall23.Checked = False Then
            chkBall23.Image = imageButtonOff.Images(22)
        Else
            chkBall23.Image = imageButtonOn.Images(22)
        End If

        If chkBall24.Checked = False Then
            chkBall24.Image = imageButtonOff.Images(23)
        Else
            chkBall24.Image = imageButtonOn.Images(23)
        End If

        If chkBall25.Checked = False Then
            chkBall25.Image = imageButtonOff.Images(24)
        Else
            chkBall25.Image = imageButtonOn.Images(24)
        End If

        If chkBall26.Checked = False Then
            chkBall26.Image = imageButtonOff.Images(25)
        Else
            chkBall26.Image = imageButtonOn.Images(25)
        End If

        If chkBall27.Checked = False Then
            chkBall27.Image = imageButtonOff.Images(26)
        Else
            chkBall27.Image = imageButtonOn.Images(26)
        End If

        If chkBall28.Checked = False Then
            chkBall28.Image = imageButtonOff.Images(27)
        Else
            chkBall28.Image = imageButtonOn.Images(27)
        End If

        If chkBall29.Checked = False Then
            chkBall29.Image = imageButtonOff.Images(28)
        Else
            chkBall29.Image = imageButtonOn.Images(28)
        End If

        If chkBall30.Checked = False Then
            chkBall30.Image = imageButtonOff.Images(29)
        Else
            chkBall30.Image = imageButtonOn.Images(29)
        End If

        If chkBall31.Checked = False Then
            chkBall31.Image = imageButtonOff.Images(30)
        Else
            chkBall31.Image = imageButtonOn.Images(30)
        End If

        If chkBall32.Checked = False Then
            chkBall32.Image = imageButtonOff.Images(31)
        Else
            chkBall32.Image = imageButtonOn.Images(31)
        End If

        If chkBall33.Checked = False Then
            chkBall33.Image = imageButtonOff.Images(32)
        Else
            chkBall33.Image = imageButtonOn.Images(32)
        End If

        If chkBall34.Checked = False Then
            chkBall34.Image = imageButtonOff.Images(33)
        Else
            chkBall34.Image = imageButtonOn.Images(33)
        End If

        If chkBall35.Checked = False Then
            chkBall35.Image = imageButtonOff.Images(34)
        Else
            chkBall35.Image = imageButtonOn.Images(34)
        End If

        If chkBall36.Checked = False Then
            chkBall36.Image = imageButtonOff.Images(35)
        Else
            chkBall36.Image = imageButtonOn.Images(35)
        End If

        If chkBall37.Checked = False Then
            chkBall37.Image = imageButtonOff.Images(36)
        Else
            chkBall37.Image = imageButtonOn.Images(36)
        End If

        If chkBall38.Checked = False Then
            chkBall38.Image = imageButtonOff.Images(37)
        Else
            chkBall38.Image = imageButtonOn.Images(37)
        End If

        If chkBall39.Checked = False Then
            chkBall39.Image = imageButtonOff.Images(38)
        Else
            chkBall39.Image = imageButtonOn.Images(38)
        End If

        If chkBall40.Checked = False Then
            chkBall40.Image = imageButtonOff.Images(39)
        Else
            chkBall40.Image = imageButtonOn.Images(39)
        End If

        If chkBall41.Checked = False Then
            chkBall41.Image = imageButtonOff.Images(40)
        Else
            chkBall41.Image = imageButtonOn.Images(40)
        End If

        If chkBall42.Checked = False Then
            chkBall42.Image = imageButtonOff.Images(41)
        Else
            chkBall42.Image = imageButtonOn.Images(41)
        End If

        If chkBall43.Checked = False Then
            chkBall43.Image = imageButtonOff.Images(42)
        Else
            chkBall43.Image = imageButtonOn.Images(42)
        End If

        If chkBall44.Checked = False Then
            chkBall44.Image = imageButtonOff.Images(43)
        Else
            chkBall44.Image = imageButtonOn.Images(43)
        End If

        If chkBall45.Checked = False Then
            chkBall45.Image = imageButtonOff.Images(44)
        Else
            chkBall45.Image = imageButtonOn.Images(44)
        End If

        If chkBall46.Checked = False Then
            chkBall46.Image = imageButtonOff.Images(45)
        Else
            chkBall46.Image = imageButtonOn.Images(45)
        End If

        If chkBall47.Checked = False Then
            chkBall47.Image = imageButtonOff.Images(46)
        Else
            chkBall47.Image = imageButtonOn.Images(46)
        End If

        If chkBall48.Checked = False Then
            chkBall48.Image = imageButtonOff.Images(47)
        Else
            chkBall48.Image = imageButtonOn.Images(47)
        End If

        If chkBall49.Checked = False Then
            chkBall49.Image = imageButtonOff.Images(48)
        Else
            chkBall49.Image = imageButtonOn.Images(48)
        End If

        ' Result balls read FullResultArray from index 1 to 49, so index 0 is never used here;
        ' imgBallN again shows image N-1.
        If FullResultArray(1) = False Then
            imgBall1.Image = imageButtonOff.Images(0)
        Else
            imgBall1.Image = imageButtonOn.Images(0)
        End If

        If FullResultArray(2) = False Then
            imgBall2.Image = imageButtonOff.Images(1)
        Else
            imgBall2.Image = imageButtonOn.Images(1)
        End If

        If FullResultArray(3) = False Then
            imgBall3.Image = imageButtonOff.Images(2)
        Else
            imgBall3.Image = imageButtonOn.Images(2)
        End If

        If FullResultArray(4) = False Then
            imgBall4.Image = imageButtonOff.Images(3)
        Else
            imgBall4.Image = imageButtonOn.Images(3)
        End If

        If FullResultArray(5) = False Then
            imgBall5.Image = imageButtonOff.Images(4)
        Else
            imgBall5.Image = imageButtonOn.Images(4)
        End If

        If FullResultArray(6) = False Then
            imgBall6.Image = imageButtonOff.Images(5)
        Else
            imgBall6.Image = imageButtonOn.Images(5)
        End If

        If FullResultArray(7) = False Then
            imgBall7.Image = imageButtonOff.Images(6)
        Else
            imgBall7.Image = imageButtonOn.Images(6)
        End If

        If FullResultArray(8) = False Then
            imgBall8.Image = imageButtonOff.Images(7)
        Else
            imgBall8.Image = imageButtonOn.Images(7)
        End If

        If FullResultArray(9) = False Then
            imgBall9.Image = imageButtonOff.Images(8)
        Else
            imgBall9.Image = imageButtonOn.Images(8)
        End If

        If FullResultArray(10) = False Then
            imgBall10.Image = imageButtonOff.Images(9)
        Else
            imgBall10.Image = imageButtonOn.Images(9)
        End If

        If FullResultArray(11) = False Then
            imgBall11.Image = imageButtonOff.Images(10)
        Else
            imgBall11.Image = imageButtonOn.Images(10)
        End If

        If FullResultArray(12) = False Then
            imgBall12.Image = imageButtonOff.Images(11)
        Else
            imgBall12.Image = imageButtonOn.Images(11)
        End If

        If FullResultArray(13) = False Then
            imgBall13.Image = imageButtonOff.Images(12)
        Else
            imgBall13.Image = imageButtonOn.Images(12)
        End If

        If FullResultArray(14) = False Then
            imgBall14.Image = imageButtonOff.Images(13)
        Else
            imgBall14.Image = imageButtonOn.Images(13)
        End If

        If FullResultArray(15) = False Then
            imgBall15.Image = imageButtonOff.Images(14)
        Else
            imgBall15.Image = imageButtonOn.Images(14)
        End If

        If FullResultArray(16) = False Then
            imgBall16.Image = imageButtonOff.Images(15)
        Else
            imgBall16.Image = imageButtonOn.Images(15)
        End If

        If FullResultArray(17) = False Then
            imgBall17.Image = imageButtonOff.Images(16)
        Else
            imgBall17.Image = imageButtonOn.Images(16)
        End If

        If FullResultArray(18) = False Then
            imgBall18.Image = imageButtonOff.Images(17)
        Else
            imgBall18.Image = imageButtonOn.Images(17)
        End If

        If FullResultArray(19) = False Then
            imgBall19.Image = imageButtonOff.Images(18)
        Else
            imgBall19.Image = imageButtonOn.Images(18)
        End If

        If FullResultArray(20) = False Then
            imgBall20.Image = imageButtonOff.Images(19)
        Else
            imgBall20.Image = imageButtonOn.Images(19)
        End If

        If FullResultArray(21) = False Then
            imgBall21.Image = imageButtonOff.Images(20)
        Else
            imgBall21.Image = imageButtonOn.Images(20)
        End If

        If FullResultArray(22) = False Then
            imgBall22.Image = imageButtonOff.Images(21)
        Else
            imgBall22.Image = imageButtonOn.Images(21)
        End If

        If FullResultArray(23) = False Then
            imgBall23.Image = imageButtonOff.Images(22)
        Else
            imgBall23.Image = imageButtonOn.Images(22)
        End If

        If FullResultArray(24) = False Then
            imgBall24.Image = imageButtonOff.Images(23)
        Else
            imgBall24.Image = imageButtonOn.Images(23)
        End If

        If FullResultArray(25) = False Then
            imgBall25.Image = imageButtonOff.Images(24)
        Else
            imgBall25.Image = imageButtonOn.Images(24)
        End If

        If FullResultArray(26) = False Then
            imgBall26.Image = imageButtonOff.Images(25)
        Else
            imgBall26.Image = imageButtonOn.Images(25)
        End If

        If FullResultArray(27) = False Then
            imgBall27.Image = imageButtonOff.Images(26)
        Else
            imgBall27.Image = imageButtonOn.Images(26)
        End If

        If FullResultArray(28) = False Then
            imgBall28.Image = imageButtonOff.Images(27)
        Else
            imgBall28.Image = imageButtonOn.Images(27)
        End If

        If FullResultArray(29) = False Then
            imgBall29.Image = imageButtonOff.Images(28)
        Else
            imgBall29.Image = imageButtonOn.Images(28)
        End If

        If FullResultArray(30) = False Then
            imgBall30.Image = imageButtonOff.Images(29)
        Else
            imgBall30.Image = imageButtonOn.Images(29)
        End If

        If FullResultArray(31) = False Then
            imgBall31.Image = imageButtonOff.Images(30)
        Else
            imgBall31.Image = imageButtonOn.Images(30)
        End If

        If FullResultArray(32) = False Then
            imgBall32.Image = imageButtonOff.Images(31)
        Else
            imgBall32.Image = imageButtonOn.Images(31)
        End If

        If FullResultArray(33) = False Then
            imgBall33.Image = imageButtonOff.Images(32)
        Else
            imgBall33.Image = imageButtonOn.Images(32)
        End If

        If FullResultArray(34) = False Then
            imgBall34.Image = imageButtonOff.Images(33)
        Else
            imgBall34.Image = imageButtonOn.Images(33)
        End If

        If FullResultArray(35) = False Then
            imgBall35.Image = imageButtonOff.Images(34)
        Else
            imgBall35.Image = imageButtonOn.Images(34)
        End If

        If FullResultArray(36) = False Then
            imgBall36.Image = imageButtonOff.Images(35)
        Else
            imgBall36.Image = imageButtonOn.Images(35)
        End If

        If FullResultArray(37) = False Then
            imgBall37.Image = imageButtonOff.Images(36)
        Else
            imgBall37.Image = imageButtonOn.Images(36)
        End If

        If FullResultArray(38) = False Then
            imgBall38.Image = imageButtonOff.Images(37)
        Else
            imgBall38.Image = imageButtonOn.Images(37)
        End If

        If FullResultArray(39) = False Then
            imgBall39.Image = imageButtonOff.Images(38)
        Else
            imgBall39.Image = imageButtonOn.Images(38)
        End If

        If FullResultArray(40) = False Then
            imgBall40.Image = imageButtonOff.Images(39)
        Else
            imgBall40.Image = imageButtonOn.Images(39)
        End If

        If FullResultArray(41) = False Then
            imgBall41.Image = imageButtonOff.Images(40)
        Else
            imgBall41.Image = imageButtonOn.Images(40)
        End If

        If FullResultArray(42) = False Then
            imgBall42.Image = imageButtonOff.Images(41)
        Else
            imgBall42.Image = imageButtonOn.Images(41)
        End If

        If FullResultArray(43) = False Then
            imgBall43.Image = imageButtonOff.Images(42)
        Else
            imgBall43.Image = imageButtonOn.Images(42)
        End If

        If FullResultArray(44) = False Then
            imgBall44.Image = imageButtonOff.Images(43)
        Else
            imgBall44.Image = imageButtonOn.Images(43)
        End If

        If FullResultArray(45) = False Then
            imgBall45.Image = imageButtonOff.Images(44)
        Else
            imgBall45.Image = imageButtonOn.Images(44)
        End If

        If FullResultArray(46) = False Then
            imgBall46.Image = imageButtonOff.Images(45)
        Else
            imgBall46.Image = imageButtonOn.Images(45)
        End If

        If FullResultArray(47) = False Then
            imgBall47.Image = imageButtonOff.Images(46)
        Else
            imgBall47.Image = imageButtonOn.Images(46)
        End If

        If FullResultArray(48) = False Then
            imgBall48.Image = imageButtonOff.Images(47)
        Else
            imgBall48.Image = imageButtonOn.Images(47)
        End If

        If FullResultArray(49) = False Then
            imgBall49.Image = imageButtonOff.Images(48)
        Else
            imgBall49.Image = imageButtonOn.Images(48)
        End If

        ' The analysis is refreshed only while the first analysis box is checked, so every image
        ' refresh also triggers it.
        If chkAnalysis1.CheckState = CheckState.Checked Then
            nextDrawAnalysis()
        End If

    End Sub

    ''' <summary>
    ''' Builds the next-draw caption for grpNews. Text is fetched only when the "shownextdrawinfo"
    ''' value is missing or "y" and the connection check passes; otherwise the caption falls back to
    ''' its plain title.
    ''' </summary>
    Sub nextDrawInformation()

        Dim reg As RegistryKey
        ' Set RegistryKey to the HKEY_LOCAL_MACHINE root key
        reg = Registry.LocalMachine

        ' Opening SOFTWARE for writing and calling CreateSubKey makes sure the application key
        ' exists before it is opened by path.
        reg = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        reg.CreateSubKey("SmartMark6")
        reg.Close()
        ' Opened writable so the same handle can both read and update values.
        reg = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

        Dim sTempString, sURL As String
        Dim iReturn, iReturn2 As Short
        Dim sTempStringNews As String
        sTempString = ""
        sTempStringNews = ""

        ' GetValue returns the "None" default when the value is missing, so a fresh install counts
        ' as "show".
        If reg.GetValue("shownextdrawinfo", "None") = "None" Or reg.GetValue("shownextdrawinfo", "None") = "y" Then

            ' check if Internet connection is available locally or Proxy server is accessing needing authentication
            If IsConnectionAvailable("http://www.lotto-updates.example/Update.dat", proxyHostValue, proxyPortValue, False) Then

                Dim urlSite As String

                urlSite = "http://www.lotto-updates.example/Update.dat"
                sURL = urlSite

                Dim myHttpWebRequest1 As System.Net.HttpWebRequest
                Dim myHttpWebResponse1 As System.Net.HttpWebResponse
                Dim myResponseStream1 As IO.StreamReader
                Dim url1 As Uri = New Uri(sURL)

                ' Issues a plain GET and reads only the first line of the response; any later
                ' lines are ignored.
                myHttpWebRequest1 = WebRequest.Create(url1)
                myHttpWebRequest1.Method = "GET"

                ' The proxy is used only when loadSetting set enableProxyValue to "y", which
                ' requires a host, a port and the enable flag together.
                If enableProxyValue = "y" Then
                    myHttpWebRequest1.Proxy = New WebProxy(proxyHostValue, proxyPortValue) 'to pass through proxy, if configured in the app (optional)
                End If
                myHttpWebResponse1 = myHttpWebRequest1.GetResponse()
                ' Encoding.Default decodes with the system's ANSI code page, so the file must use
                ' that encoding for its text to read correctly.
                myResponseStream1 = New IO.StreamReader(myHttpWebResponse1.GetResponseStream, System.Text.Encoding.Default)
                sTempString = myResponseStream1.ReadLine
                myHttpWebResponse1.Close()

                ' The raw first line goes to updateNextDrawNumber before any of it is parsed here.
                updateNextDrawNumber(sTempString)

                ' Lines of 35 characters or fewer, including an empty read, leave the news empty.
                ' A longer line must contain ">" before any field is taken.
                If sTempString.Length > 35 Then
                    If InStr(1, sTempString, ">") Then
                        ' Expected layout: a four-character year right after the first ">", then
                        ' "/" month "/" day ">", the jackpot amount up to "(", the estimated first
                        ' prize inside the parentheses, then the closing time up to "$".
                        iReturn = InStr(1, sTempString, ">") + 1
                        sTempStringNews = sTempStringNews & "下期於 " & Mid(sTempString, iReturn, 4) & "年"
                        ' InStr returns 1-based positions, matching Mid, so adding 1 steps past
                        ' the separator itself.
                        iReturn = InStr(iReturn, sTempString, "/") + 1
                        ' Skips one leading zero, so a month field of "07" gives "7" while "12"
                        ' stays "12".
                        If Mid(sTempString, iReturn, 1) = "0" Then iReturn = iReturn + 1
                        ' The month ends just before the next "/"; Mid's length is end minus start
                        ' plus one.
                        iReturn2 = InStr(iReturn, sTempString, "/") - 1
                        sTempStringNews = sTempStringNews & Mid(sTempString, iReturn, iReturn2 - iReturn + 1) & "月"
                        ' nextDrawMonth and nextDrawDay keep the digits without the leading zero,
                        ' as strings.
                        nextDrawMonth = Mid(sTempString, iReturn, iReturn2 - iReturn + 1)

                        iReturn = InStr(iReturn, sTempString, "/") + 1
                        If Mid(sTempString, iReturn, 1) = "0" Then iReturn = iReturn + 1
                        ' The day runs up to the second ">", which closes the date part.
                        iReturn2 = InStr(iReturn, sTempString, ">") - 1
                        sTempStringNews = sTempStringNews & Mid(sTempString, iReturn, iReturn2 - iReturn + 1) & "日"
                        nextDrawDay = Mid(sTempString, iReturn, iReturn2 - iReturn + 1)
                        iReturn = InStr(iReturn, sTempString, ">") + 1
                        ' If there is no "(", InStr returns 0 and iReturn2 becomes -1, so the
                        ' jackpot text is skipped.
                        iReturn2 = InStr(iReturn, sTempString, "(") - 1
                        ' The text between ">" and "(" is the jackpot amount: exactly "0" appends
                        ' the no-jackpot wording, and any other value is shown with a "$" prefix.
                        If iReturn2 >= 0 Then
                            If Mid(sTempString, iReturn, iReturn2 - iReturn + 1) = "0" Then
                                sTempStringNews = sTempStringNews & "舉行! 無多寶!"
                            Else
                                sTempStringNews = sTempStringNews & "舉行! 多寶 $" & Mid(sTempString, iReturn, iReturn2 - iReturn + 1) & "!"
                            End If
                        End If
                        ' The search restarts at position 1, so the first "(" in the line is used
                        ' for the estimated first prize.
                        If InStr(1, sTempString, "(") Then
                            iReturn = InStr(1, sTempString, "(") + 1
                            iReturn2 = InStr(iReturn, sTempString, ")") - 1
                            sTempStringNews = sTempStringNews & " 預計頭獎 $" & Mid(sTempString, iReturn, iReturn2 - iReturn + 1) & "!"
                            iReturn = InStr(iReturn, sTempString, ")") + 1
                            ' The closing time is the text between ")" and the next "$"; the "$"
                            ' acts only as an end marker and is not shown.
                            iReturn2 = InStr(iReturn, sTempString, "$") - 1
                            sTempStringNews = sTempStringNews & " 截止時間 " & Mid(sTempString, iReturn, iReturn2 - iReturn + 1)
                        End If
                    End If
                End If

            End If

        Else
            ' When the user has turned the news off, the caption is left without any draw details.
            sTempStringNews = ""
        End If ' show next draw information 

        ' Left open: under Mono, closing a key cuts off every other open handle to it as well, such
        ' as the one frmSetting goes on saving through after calling this.

        If sTempStringNews = "" Then
            ' The bare title is used both when the feature is off and when nothing could be
            ' parsed.
            grpNews.Text = "最新消息"
        Else
            grpNews.Text = "最新消息 (" & sTempStringNews & ")"
        End If

    End Sub

    ''' <summary>
    ''' Loads the saved settings into form state: ball images, prize labels and values, proxy
    ''' settings and the active filter. Must run before nextDrawInformation, because the proxy
    ''' fields read there are set here.
    ''' </summary>
    Sub loadSetting()

        ' Filter values are reset before anything else is read.
        resetFilterRegistryValue()

        Dim sBallStyle As String
        Dim reg As RegistryKey
        ' Set RegistryKey to the HKEY_LOCAL_MACHINE root key
        reg = Registry.LocalMachine

        ' The key returned by CreateSubKey is closed at once, because only its existence is needed
        ' here.
        reg = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        reg.CreateSubKey("SmartMark6").Close()
        reg.Close()
        reg = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

        ' A missing value or "0" means "random style", so a new style is chosen on each load.
        If reg.GetValue("ballstyle", "None") = "None" Or reg.GetValue("ballstyle", "None") = "0" Then
            Randomize()
            ' Rnd is in [0,1), so Rnd*4 is in [0,4), Int gives 0 to 3, and adding 1 gives 1 to 4.
            ' For example, 0.73 gives 2.92, then 2, then style 3. The number is stored as a string
            ' to match the Select cases.
            sBallStyle = Int(Rnd() * 4) + 1
        Else
            sBallStyle = reg.GetValue("ballstyle", "None")
        End If

        ' Any stored value other than "2", "3" or "4" falls back to style 1.
        Select Case sBallStyle
            Case "2"
                imageButtonOff = ImageStyle2Off
                imageButtonOn = ImageStyle2On
            Case "3"
                imageButtonOff = ImageStyle3Off
                imageButtonOn = ImageStyle3On
            Case "4"
                imageButtonOff = ImageStyle4Off
                imageButtonOn = ImageStyle4On
            Case Else
                imageButtonOff = ImageStyle1Off
                imageButtonOn = ImageStyle1On
        End Select
        ' Redraws every ball right away, so the chosen style is visible at once.
        loadBallImage()

        lblTotalBalls.Text = "0"
        ' Under Mono an open key loses its values once another handle to it is closed, as
        ' welcomeMessage does when the count above changes, so the key is opened again.
        reg = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

        ' The labels get the raw stored strings with their commas; the same defaults as below
        ' apply when a value is missing.
        updatePrizeStatus(reg.GetValue("ticketprice", "10"), reg.GetValue("1stprize", "5,000,000"), reg.GetValue("2ndprize", "1,000,000"), reg.GetValue("3rdprize", "60,000"))

        ' The ticket price is assigned straight from the registry string, with "10" as the
        ' default.
        chargeForTicket = reg.GetValue("ticketprice", "10")
        ' CDbl parses the string using the current culture. Under a culture with ',' as the group
        ' separator, "5,000,000" becomes 5000000.0 and CLng gives 5000000, and "60,000" gives
        ' 60000.
        firstPrize = CLng(CDbl(reg.GetValue("1stprize", "5,000,000")))
        secondPrize = CLng(CDbl(reg.GetValue("2ndprize", "1,000,000")))
        thirdPrize = CLng(CDbl(reg.GetValue("3rdprize", "60,000")))

        ' An empty host disables the proxy below. proxyPortValue is overwritten only when a port
        ' is stored, so otherwise it keeps its previous value.
        proxyHostValue = reg.GetValue("proxyhost", "")
        If reg.GetValue("proxyport", "") <> "" Then
            proxyPortValue = reg.GetValue("proxyport", "0")
        End If
        ' All three conditions are required; for example, "y" with a host but no port gives "n".
        If reg.GetValue("enableproxy", "None") = "y" And proxyHostValue <> "" And reg.GetValue("proxyport", "") <> "" Then
            enableProxyValue = "y"
        Else
            enableProxyValue = "n"
        End If


        ' Closed before the Filters subkey is opened, because that subkey uses its own handle.
        reg.Close()

        ' Same create-then-open pattern, so the Filters subkey exists before it is read.
        reg = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        reg.CreateSubKey("SmartMark6\Filters").Close()
        reg.Close()
        reg = Registry.LocalMachine.OpenSubKey("Software\SmartMark6\Filters", True)

        ' The active filter number defaults to "1" when nothing has been saved.
        activeFilter = reg.GetValue("activeFilter", "1")

        ' The caption shows the active filter number with the filter marked as off.
        grpFilter.Text = "過濾器" & activeFilter & " ( 關 )"

        reg.Close()


    End Sub

    ''' <summary>
    ''' Writes the ticket price and three prize amounts to their labels. It only adds a "$" prefix
    ''' and does no parsing or validation.
    ''' </summary>
    Sub updatePrizeStatus(ByVal sTicket As String, ByVal s1 As String, ByVal s2 As String, ByVal s3 As String)
        lblTicketPrizeValue.Text = "$" & sTicket
        lblTicketPrize1stValue.Text = "$" & s1
        lblTicketPrize2ndValue.Text = "$" & s2
        lblTicketPrize3rdValue.Text = "$" & s3
    End Sub

    ''' <summary>
    ''' Scrolls the news one character per tick. Example with "abc": first "abc", then "bc", then
    ''' "c". On the next tick chatCount is reset while "c" stays shown, and on the tick after that
    ''' the full text is reloaded.
    ''' </summary>
    Private Sub tmrNews_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrNews.Tick

        ' A chatCount of zero means start of cycle, so the full updateNews text is loaded.
        If chatCount = 0 Then
            lblNews.Text = updateNews
            chatCount = chatCount + 1
        ElseIf lblNews.Text.Length = 1 Then
            ' When one character is left, the cycle ends and the next tick reloads the full text.
            chatCount = 0
        ElseIf lblNews.Text.Length > 1 Then
            ' Drops the first character, so the text moves one step left on each tick.
            lblNews.Text = lblNews.Text.Substring(1, lblNews.Text.Length - 1)
            chatCount = chatCount + 1
        End If
        ' DoEvents processes pending window messages, so the label change is painted within this
        ' tick.
        System.Windows.Forms.Application.DoEvents()

    End Sub

End Class
