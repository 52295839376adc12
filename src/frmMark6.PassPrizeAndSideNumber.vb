' Builds the text for this form's past-results views and keeps two checkbox captions and colours
' in sync. printPassPrize lists each draw's prize amounts and winner counts, and printPassOther
' lists each draw's numbers with how long each number had gone unseen and several spread figures.
' Both write the year and zodiac animal into shared controls, read the shared arrays
' ResultPassDateArray, ResultPassArray and PassPrizeArray up to numberDraw, and use checkWeekName
' for the weekday. Both list the newest draw first. countSideNumber and SideNumber share
' year-and-draw cut-offs that also decide which prize tiers printPassPrize shows.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Rewrites the group caption so it shows the current activeFilter value and whether the filter
    ''' is on (開) or off (關).
    ''' </summary>
    Private Sub chkFilter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFilter.CheckedChanged
        If chkFilter.Checked Then
            grpFilter.Text = "過濾器" & activeFilter & " ( 開 )"
        Else
            grpFilter.Text = "過濾器" & activeFilter & " ( 關 )"
        End If
    End Sub

    ''' <summary>
    ''' Needs at least 6 balls; if lblTotalBalls.Text is not a number from 0 to 255, CByte throws.
    ''' </summary>
    Private Sub chkSmartColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSmartColor.CheckedChanged
        If chkSmartColor.Checked Then
            If CByte(lblTotalBalls.Text) >= 6 Then
                ' The argument to smartResultColor depends on how rtbResult begins. It is 11 after
                ' the 7-character heading and 10 otherwise. A leading 9-character cancel notice
                ' adds 2 to either value, and then the heading is checked at offset 11, just after
                ' the notice and its CrLf.
                If rtbResult.Text.Substring(0, 7) = "六合彩聰明組合" Then
                    smartResultColor(rtbResult, 11, True)
                ElseIf rtbResult.Text.Substring(0, 9) = "計算被取消了..." Then
                    If rtbResult.Text.Substring(11, 7) = "六合彩聰明組合" Then
                        smartResultColor(rtbResult, 13, True)
                    Else
                        smartResultColor(rtbResult, 12, True)
                    End If
                Else
                    smartResultColor(rtbResult, 10, True)
                End If
            End If
        Else
            ' Turning the option off repaints the whole text black, then puts the cancel notice
            ' back in red.
            rtbText(rtbResult, rtbResult.Text, Color.Black)
            colorText(rtbResult, "計算被取消了...", Color.Red)
        End If
    End Sub

    ''' <summary>
    ''' Returns a run of spaces that pads a prize entry to a column width of upLimit. If totalWin is
    ''' "0", three fewer spaces are added. Example: l=15 and upLimit=22 give 7 spaces, or 4 when
    ''' totalWin is "0". If the entry is already at or past the width, the loop does not run and the
    ''' result is empty.
    ''' </summary>
    Public Function printPrizeSpace(ByVal l As Short, ByVal totalWin As String, ByVal upLimit As Short) As String
        Dim i2 As Short
        Dim rtnValue As String
        Dim tmpSpace As String
        Dim totalSpace As Short

        tmpSpace = ""
        totalSpace = upLimit - l
        If totalWin = "0" Then totalSpace = totalSpace - 3
        For i2 = 1 To totalSpace
            tmpSpace = tmpSpace & " "
        Next i2

        rtnValue = tmpSpace

        Return rtnValue
    End Function

    ''' <summary>
    ''' Lists one year's payouts, newest draw first. Draws whose PassPrizeArray column 0 (total
    ''' bets) is "0" are skipped. Odd columns hold each tier's prize and the even column after each
    ''' holds its winner count. A prize of "0" is shown as 無派彩.
    ''' </summary>
    Public Function printPassPrize(ByRef y As Short) As String
        Dim i As Short
        Dim rtnValue As String, tmpStringWins As String, tmpWeek As String
        rtnValue = ""
        tmpStringWins = ""
        tmpWeek = ""

        ' The image index and the animal name come from the same remainder. Example: 2024 gives 49
        ' Mod 12 = 1, which is 龍. The remainder is 0–11 only for years from 1975 on.
        img12Animals.Image = ImageList12Animals.Images((y - 1975) Mod 12)
        rtnValue = rtnValue & y & "年六合彩派彩"
        Select Case (y - 1975) Mod 12
            Case 0 : rtnValue = rtnValue & " (兔年)"
            Case 1 : rtnValue = rtnValue & " (龍年)"
            Case 2 : rtnValue = rtnValue & " (蛇年)"
            Case 3 : rtnValue = rtnValue & " (馬年)"
            Case 4 : rtnValue = rtnValue & " (羊年)"
            Case 5 : rtnValue = rtnValue & " (猴年)"
            Case 6 : rtnValue = rtnValue & " (雞年)"
            Case 7 : rtnValue = rtnValue & " (狗年)"
            Case 8 : rtnValue = rtnValue & " (豬年)"
            Case 9 : rtnValue = rtnValue & " (鼠年)"
            Case 10 : rtnValue = rtnValue & " (牛年)"
            Case 11 : rtnValue = rtnValue & " (虎年)"
        End Select
        rtnValue = rtnValue & vbCrLf & vbCrLf

        grpPassResult.Text = y & "年六合彩派彩 (顯示總投注額, 各獎項的獎金 及 中獎注數)"

        ' Counts down from numberDraw, so the latest draw appears at the top of the text.
        For i = numberDraw To 1 Step -1

            If PassPrizeArray(i, 0) <> "0" Then

                ' checkWeekName returns 1 for Sunday through 7 for Saturday, so each case maps one
                ' value to a Chinese weekday name.
                Select Case checkWeekName(i, y)
                    Case 1 : tmpWeek = "星期日"
                    Case 2 : tmpWeek = "星期一"
                    Case 3 : tmpWeek = "星期二"
                    Case 4 : tmpWeek = "星期三"
                    Case 5 : tmpWeek = "星期四"
                    Case 6 : tmpWeek = "星期五"
                    Case 7 : tmpWeek = "星期六"
                End Select
                ' ResultPassDateArray entries hold the month in characters 1–2 and the day in
                ' characters 4–5.
                rtnValue = rtnValue & Mid(ResultPassDateArray(i), 1, 2) & "月" & Mid(ResultPassDateArray(i), 4, 2) & "日[" & tmpWeek & "]"

                rtnValue = rtnValue & "(" & Format(i, "000") & "期) - "

                tmpStringWins = "頭獎 $"
                If PassPrizeArray(i, 1) <> "0" Then
                    tmpStringWins = tmpStringWins & PassPrizeArray(i, 1)
                Else
                    tmpStringWins = tmpStringWins & "無派彩"
                End If
                tmpStringWins = tmpStringWins & "(" & PassPrizeArray(i, 2) & "注中)"
                ' Padding each tier to 22 columns lines up the tiers across draws.
                rtnValue = rtnValue & tmpStringWins & printPrizeSpace(tmpStringWins.Length, PassPrizeArray(i, 2), 22)

                tmpStringWins = "二獎 $"
                If PassPrizeArray(i, 3) <> "0" Then
                    tmpStringWins = tmpStringWins & PassPrizeArray(i, 3)
                Else
                    tmpStringWins = tmpStringWins & "無派彩"
                End If
                tmpStringWins = tmpStringWins & "(" & PassPrizeArray(i, 4) & "注中)"
                rtnValue = rtnValue & tmpStringWins & printPrizeSpace(tmpStringWins.Length, PassPrizeArray(i, 4), 22)

                tmpStringWins = "三獎 $"
                If PassPrizeArray(i, 5) <> "0" Then
                    tmpStringWins = tmpStringWins & PassPrizeArray(i, 5)
                Else
                    tmpStringWins = tmpStringWins & "無派彩"
                End If
                tmpStringWins = tmpStringWins & "(" & PassPrizeArray(i, 6) & "注中)"
                rtnValue = rtnValue & tmpStringWins & printPrizeSpace(tmpStringWins.Length, PassPrizeArray(i, 6), 22)

                tmpStringWins = "四獎 $"
                If PassPrizeArray(i, 7) <> "0" Then
                    tmpStringWins = tmpStringWins & PassPrizeArray(i, 7)
                Else
                    tmpStringWins = tmpStringWins & "無派彩"
                End If
                tmpStringWins = tmpStringWins & "(" & PassPrizeArray(i, 8) & "注中)"
                rtnValue = rtnValue & tmpStringWins & printPrizeSpace(tmpStringWins.Length, PassPrizeArray(i, 8), 22)

                ' The fifth tier starts at draw 8 of 1983, the sixth at draw 8 of 1990 and the
                ' seventh at draw 53 of 2002. Earlier draws show only the tiers that existed then.
                If (y = 1983 And i >= 8) Or y > 1983 Then
                    tmpStringWins = "五獎 $"
                    If PassPrizeArray(i, 9) <> "0" Then
                        tmpStringWins = tmpStringWins & PassPrizeArray(i, 9)
                    Else
                        tmpStringWins = tmpStringWins & "無派彩"
                    End If
                    tmpStringWins = tmpStringWins & "(" & PassPrizeArray(i, 10) & "注中)"
                    rtnValue = rtnValue & tmpStringWins & printPrizeSpace(tmpStringWins.Length, PassPrizeArray(i, 10), 22)
                End If
                If (y = 1990 And i >= 8) Or y > 1990 Then
                    tmpStringWins = "六獎 $"
                    If PassPrizeArray(i, 11) <> "0" Then
                        tmpStringWins = tmpStringWins & PassPrizeArray(i, 11)
                    Else
                        tmpStringWins = tmpStringWins & "無派彩"
                    End If
                    tmpStringWins = tmpStringWins & "(" & PassPrizeArray(i, 12) & "注中)"
                    rtnValue = rtnValue & tmpStringWins & printPrizeSpace(tmpStringWins.Length, PassPrizeArray(i, 12), 22)
                End If
                If (y = 2002 And i >= 53) Or y > 2002 Then
                    tmpStringWins = "七獎 $"
                    If PassPrizeArray(i, 13) <> "0" Then
                        tmpStringWins = tmpStringWins & PassPrizeArray(i, 13)
                    Else
                        tmpStringWins = tmpStringWins & "無派彩"
                    End If
                    tmpStringWins = tmpStringWins & "(" & PassPrizeArray(i, 14) & "注中)"
                    rtnValue = rtnValue & tmpStringWins & printPrizeSpace(tmpStringWins.Length, PassPrizeArray(i, 14), 22)
                End If

                ' Total bets close the line, so every listed draw takes exactly one line.
                rtnValue = rtnValue & "總投注額 $" & PassPrizeArray(i, 0) & vbCrLf
            End If
        Next i

        Return rtnValue
    End Function
    ''' <summary>
    ''' For each draw, shows each of the 7 numbers with the number of draws since it last came up.
    ''' It also shows the count from countSideNumber and three spread measures. Lines are collected
    ''' newest first.
    ''' </summary>
    Public Function printPassOther(ByRef y As Short) As String

        Dim i, j, l As Short
        Dim rtnValue, tmpOther, tmpAll, tmpWeek As String
        Dim numberPass As Byte
        Dim passResult(157, 8) As Short, countResult(50) As Short

        rtnValue = ""
        tmpOther = ""
        tmpAll = ""
        tmpWeek = ""

        img12Animals.Image = ImageList12Animals.Images((y - 1975) Mod 12)
        rtnValue = rtnValue & y & "年六合彩其他資訊"
        Select Case (y - 1975) Mod 12
            Case 0 : rtnValue = rtnValue & " (兔年)"
            Case 1 : rtnValue = rtnValue & " (龍年)"
            Case 2 : rtnValue = rtnValue & " (蛇年)"
            Case 3 : rtnValue = rtnValue & " (馬年)"
            Case 4 : rtnValue = rtnValue & " (羊年)"
            Case 5 : rtnValue = rtnValue & " (猴年)"
            Case 6 : rtnValue = rtnValue & " (雞年)"
            Case 7 : rtnValue = rtnValue & " (狗年)"
            Case 8 : rtnValue = rtnValue & " (豬年)"
            Case 9 : rtnValue = rtnValue & " (鼠年)"
            Case 10 : rtnValue = rtnValue & " (牛年)"
            Case 11 : rtnValue = rtnValue & " (虎年)"
        End Select
        rtnValue = rtnValue & vbCrLf & vbCrLf
        grpPassResult.Text = y & "年六合彩其他資訊 (顯示相隔期數, , 頭尾號碼相距, 頭尾段總和相距, 三段相距總和)"

        ' When a previous year exists, its draws seed countResult so gaps can carry over the year
        ' boundary. The loop reads passResult rows 1..numberPass. For each draw it adds 1 to every
        ' number from 1 to 49, then zeroes the 7 numbers drawn.
        If y > 1976 Then
            loadpass(y - 1, passResult, numberPass, "SORT")
            For i = 1 To numberPass
                For l = 1 To 49
                    countResult(l) += 1
                Next
                For j = 1 To 7
                    countResult(passResult(i, j)) = 0
                Next j
            Next i
        End If

        loadpass(y, passResult, numberPass, "SORT")

        ' Counts run in date order so that countResult always holds the state just before draw i.
        ' Draws whose first number is 0 are skipped.
        For i = 1 To numberDraw

            If ResultPassArray(i, 1) <> 0 Then
                Select Case checkWeekName(i, y)
                    Case 1 : tmpWeek = "星期日"
                    Case 2 : tmpWeek = "星期一"
                    Case 3 : tmpWeek = "星期二"
                    Case 4 : tmpWeek = "星期三"
                    Case 5 : tmpWeek = "星期四"
                    Case 6 : tmpWeek = "星期五"
                    Case 7 : tmpWeek = "星期六"
                End Select
                tmpOther = Mid(ResultPassDateArray(i), 1, 2) & "月" & Mid(ResultPassDateArray(i), 4, 2) & "日[" & tmpWeek & "]"

                tmpOther = tmpOther & "(" & Format(i, "000") & "期) - "

                ' Because a number is zeroed on the draw that contains it and gains 1 on each
                ' later draw, this shows the count of draws in between. Example: seen in draw k
                ' and shown for draw k+2 gives 01.
                tmpOther = tmpOther & Format(ResultPassArray(i, 1), "00") & "(隔" & Format(countResult(ResultPassArray(i, 1)), "00") & "期) "
                tmpOther = tmpOther & Format(ResultPassArray(i, 2), "00") & "(隔" & Format(countResult(ResultPassArray(i, 2)), "00") & "期) "
                tmpOther = tmpOther & Format(ResultPassArray(i, 3), "00") & "(隔" & Format(countResult(ResultPassArray(i, 3)), "00") & "期) "
                tmpOther = tmpOther & Format(ResultPassArray(i, 4), "00") & "(隔" & Format(countResult(ResultPassArray(i, 4)), "00") & "期) "
                tmpOther = tmpOther & Format(ResultPassArray(i, 5), "00") & "(隔" & Format(countResult(ResultPassArray(i, 5)), "00") & "期) "
                tmpOther = tmpOther & Format(ResultPassArray(i, 6), "00") & "(隔" & Format(countResult(ResultPassArray(i, 6)), "00") & "期) "
                tmpOther = tmpOther & Format(ResultPassArray(i, 7), "00") & "(隔" & Format(countResult(ResultPassArray(i, 7)), "00") & "期)"

                ' r = 6 leaves the seventh number out of the count.
                tmpOther = tmpOther & " [邊緣號碼=" & countSideNumber(y, i, ResultPassArray(i, 1), ResultPassArray(i, 2), ResultPassArray(i, 3), ResultPassArray(i, 4), ResultPassArray(i, 5), ResultPassArray(i, 6), ResultPassArray(i, 7), 6) & "]"

                ' Columns 1 and 6 are taken as the lowest and highest of the six main numbers.
                ' Example: 3 11 25 30 44 48 gives 45.
                j = ResultPassArray(i, 6) - ResultPassArray(i, 1)

                tmpOther = tmpOther & " [頭尾號碼相距=" & Format(j, "000") & "]"

                ' Sum of the upper three minus the sum of the lower three. Same example: 122 − 39
                ' = 83.
                j = ResultPassArray(i, 4) + ResultPassArray(i, 5) + ResultPassArray(i, 6) - (ResultPassArray(i, 1) + ResultPassArray(i, 2) + ResultPassArray(i, 3))

                tmpOther = tmpOther & " [頭尾段總和相距=" & Format(j, "000") & "]"

                ' Adds the gaps within the pairs (1,2), (3,4) and (5,6). Same example: 8 + 5 + 4 =
                ' 17.
                j = (ResultPassArray(i, 2) - ResultPassArray(i, 1)) + (ResultPassArray(i, 4) - ResultPassArray(i, 3)) + (ResultPassArray(i, 6) - ResultPassArray(i, 5))

                tmpOther = tmpOther & " [三段相距總和=" & Format(j, "000") & "]" & vbCrLf

                ' The counters are updated only after the line is built, so this draw's gaps
                ' reflect earlier draws only.
                For j = 1 To 49
                    countResult(j) += 1
                Next

                For j = 1 To 7
                    countResult(ResultPassArray(i, j)) = 0
                Next

                ' At these draws the counters for the listed numbers restart at zero. Each draw
                ' matches the one just before a range change in countSideNumber and SideNumber.
                If y = 1983 And i = 64 Then
                    countResult(37) = 0
                    countResult(38) = 0
                    countResult(39) = 0
                    countResult(40) = 0
                ElseIf y = 1987 And i = 78 Then
                    countResult(41) = 0
                    countResult(42) = 0
                ElseIf y = 1990 And i = 7 Then
                    countResult(43) = 0
                    countResult(44) = 0
                    countResult(45) = 0
                ElseIf y = 1996 And i = 45 Then
                    countResult(46) = 0
                    countResult(47) = 0
                ElseIf y = 2002 And i = 52 Then
                    countResult(48) = 0
                    countResult(49) = 0
                End If
            End If
            ' Putting each new line in front of tmpAll reverses the date order, so the output
            ' begins with the latest draw.
            If ResultPassArray(i, 1) <> 0 Then tmpAll = tmpOther & tmpAll
        Next i
        rtnValue = rtnValue & tmpAll

        Return rtnValue
    End Function

    ''' <summary>
    ''' Counts how many of the first r numbers fall in a fixed low set (1–11, 20, 21, 30, 31) plus
    ''' one high range that depends on the year and draw d. The newest cut-off is checked first.
    ''' Example for 2005 with 3 11 25 30 44 48: 3, 11 and 30 give 3, and 44 and 48 in 40–49 give 2,
    ''' for a total of 5.
    ''' </summary>
    Public Function countSideNumber(ByVal y As Short, ByVal d As Short, ByVal x1 As Short, ByVal x2 As Short, ByVal x3 As Short, ByVal x4 As Short, ByVal x5 As Short, ByVal x6 As Short, ByVal x7 As Short, ByVal r As Short) As Short
        Dim i As Short, rtnValue As Short
        ' Slot 0 is unused so that tmpValue(1..7) matches x1..x7. r must not be more than 7.
        Dim tmpValue(8) As Short

        rtnValue = 0

        tmpValue(1) = x1
        tmpValue(2) = x2
        tmpValue(3) = x3
        tmpValue(4) = x4
        tmpValue(5) = x5
        tmpValue(6) = x6
        tmpValue(7) = x7
        For i = 1 To r
            Select Case tmpValue(i)
                Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10 : rtnValue += 1
                Case 11 : rtnValue += 1
                Case 20, 21 : rtnValue += 1
                Case 30, 31 : rtnValue += 1
            End Select
        Next
        If (y = 2002 And d >= 53) Or y >= 2003 Then
            For i = 1 To r
                Select Case tmpValue(i)
                    Case 40 To 49 : rtnValue += 1
                End Select
            Next
        ElseIf (y = 1996 And d >= 46) Or y >= 1997 Then
            For i = 1 To r
                Select Case tmpValue(i)
                    Case 38 To 47 : rtnValue += 1
                End Select
            Next
        ElseIf (y = 1990 And d >= 8) Or y >= 1991 Then
            For i = 1 To r
                Select Case tmpValue(i)
                    Case 36 To 45 : rtnValue += 1
                End Select
            Next
        ElseIf (y = 1987 And d >= 79) Or y >= 1988 Then
            For i = 1 To r
                Select Case tmpValue(i)
                    Case 33 To 42 : rtnValue += 1
                End Select
            Next
        ElseIf (y = 1983 And d >= 65) Or y >= 1984 Then
            For i = 1 To r
                Select Case tmpValue(i)
                    Case 32 To 40 : rtnValue += 1
                End Select
            Next
        Else
            ' Before draw 65 of 1983, only this fixed set counts as high-end. It is separate from
            ' the contiguous ranges used later.
            For i = 1 To r
                Select Case tmpValue(i)
                    Case 27, 28, 29, 32, 33, 34, 35, 36 : rtnValue += 1
                End Select
            Next
        End If

        Return rtnValue
    End Function

    ''' <summary>
    ''' Decides whether a single number n counts for year y and draw d. 1–10, 19 and 20 always
    ''' count. The ranges added after that depend on the period. Example: 39 is True in 2004 (39–49)
    ''' and also in 1995 (36–45).
    ''' </summary>
    Public Function SideNumber(ByVal y As Short, ByVal d As Short, ByVal n As Short) As Boolean
        Dim rtnValue As Boolean
        rtnValue = False

        Select Case n
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10 : rtnValue = True
            Case 19, 20 : rtnValue = True
        End Select

        ' The branches are checked from newest to oldest, so only the first matching period adds
        ' its ranges.
        If (y = 2002 And d >= 53) Or y >= 2003 Then
            Select Case n
                Case 29 To 30 : rtnValue = True
                Case 39 To 49 : rtnValue = True
            End Select
        ElseIf (y = 1996 And d >= 46) Or y >= 1997 Then
            Select Case n
                Case 29 To 30 : rtnValue = True
                Case 38 To 47 : rtnValue = True
            End Select
        ElseIf (y = 1990 And d >= 8) Or y >= 1991 Then
            Select Case n
                Case 29 To 30 : rtnValue = True
                Case 36 To 45 : rtnValue = True
            End Select
        ElseIf (y = 1987 And d >= 79) Or y >= 1988 Then
            Select Case n
                Case 29 To 30 : rtnValue = True
                Case 33 To 42 : rtnValue = True
            End Select
        ElseIf (y = 1983 And d >= 65) Or y >= 1984 Then
            Select Case n
                Case 29 To 40 : rtnValue = True
            End Select
        Else
            Select Case n
                Case 27 To 36 : rtnValue = True
            End Select
        End If

        Return rtnValue
    End Function

    ''' <summary>
    ''' Returns the weekday (1 = Sunday … 7 = Saturday) of draw i in year y.
    ''' </summary>
    Public Function checkWeekName(ByVal i As Short, ByVal y As Short) As Short
        Dim checkDate As String = ""
        ' Parses "01-02-03" and checks which field became the month and the year to learn the
        ' system's date order. It then builds the date string in that same order so CDate reads
        ' month, day and year correctly. Example: month 2 and year 2003 mean day-month-year, so
        ' the string is day/month/year.
        If Month(CDate("01-02-03")) = 2 And Year(CDate("01-02-03")) = 2003 Then
            checkDate = Mid(ResultPassDateArray(i), 4, 2) & "/" & Mid(ResultPassDateArray(i), 1, 2) & "/" & y
        ElseIf Month(CDate("01-02-03")) = 1 And Year(CDate("01-02-03")) = 2003 Then
            checkDate = Mid(ResultPassDateArray(i), 1, 2) & "/" & Mid(ResultPassDateArray(i), 4, 2) & "/" & y
        ElseIf Month(CDate("01-02-03")) = 2 And Year(CDate("01-02-03")) = 2001 Then
            checkDate = y & "/" & Mid(ResultPassDateArray(i), 1, 2) & "/" & Mid(ResultPassDateArray(i), 4, 2)
        ElseIf Month(CDate("01-02-03")) = 3 And Year(CDate("01-02-03")) = 2001 Then
            checkDate = y & "/" & Mid(ResultPassDateArray(i), 4, 2) & "/" & Mid(ResultPassDateArray(i), 1, 2)
        ElseIf Month(CDate("01-02-03")) = 3 And Year(CDate("01-02-03")) = 2002 Then
            checkDate = Mid(ResultPassDateArray(i), 4, 2) & "/" & y & "/" & Mid(ResultPassDateArray(i), 1, 2)
        ElseIf Month(CDate("01-02-03")) = 1 And Year(CDate("01-02-03")) = 2002 Then
            checkDate = Mid(ResultPassDateArray(i), 1, 2) & "/" & y & "/" & Mid(ResultPassDateArray(i), 4, 2)
        End If

        Return Weekday(CDate(checkDate), FirstDayOfWeek.Sunday)
    End Function

End Class
