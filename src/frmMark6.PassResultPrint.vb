' Builds the text of past draw results for one year and writes it into a rich text box. The caller
' chooses a filter with n: 0 lists every draw of year y; 1 to 49 lists draws holding all numbers
' ticked in FullResultArray; 777, 888 and 999 list draws matching currentPassWeekday,
' currentPassDigit or currentPassResult. For modes other than 1–49, a registry value decides
' whether sums cover six balls or seven, and each line gets size and odd/even tags. Some calls
' append to the box instead of replacing it, and only calls with y = 1976 write the heading, so a
' caller can build one listing across several years. smartResultColor is a separate pass over text
' already in a box: it colors each two-digit number red, blue or green and can be cancelled.
Imports Microsoft.Win32

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one year's matching draws, newest first, to RTB. y is the year and n is the filter
    ''' mode. Shared form state is only read here: numberDraw, ResultPassArray, ResultPassDateArray,
    ''' FullResultArray and the currentPass* values. The form's controls are updated along the way.
    ''' </summary>
    Public Sub printPassResult(ByRef y As Short, ByVal n As Short, _
            ByRef RTB As System.Windows.Forms.RichTextBox)
        Dim toAppend As String = ""
        Dim j As Short
        ' Counts the draws that passed the filter, including rows skipped later because their
        ' first ball is 0. Mode 1–49 uses it to decide whether to append "無" (none).
        Dim nbrOfSameBalls As Short = 0
        ' Write index into markedNumber. It starts at 1, so slot 0 is never used and marked
        ' numbers sit at 1..nbrOfMark6.
        Dim nbrOfMarkedBalls As Short = 1
        ' How many of the 49 numbers are ticked in FullResultArray. It stays 0 in every mode
        ' except 1–49.
        Dim nbrOfMark6 As Short = 0
        ' Holds the ticked numbers in ascending order at indices 1 to 8.
        Dim markedNumber(8) As Short
        Dim totalNumber As Short
        Dim totalSum As Short
        Dim totalTotal As Short
        Dim markedNumberWeekName As Short
        Dim weekDayInString As String
        ' "6" sums the six main balls; "7" also adds ball 7. The default holds for mode 1–49,
        ' which never reads the registry and never prints sums.
        Dim setSum As String = "6"
        ' Snapshot of the text before any draw line is added. A later equality test tells whether
        ' anything was found.
        Dim testString As String = ""
        weekDayInString = ""
        If n = 0 Or n = 999 Or n = 888 Or n = 777 Then
            Dim key As RegistryKey = Registry.LocalMachine
            ' Opens SOFTWARE for writing so CreateSubKey can make sure SmartMark6 exists. The
            ' OpenSubKey on the next step then finds a key rather than returning Nothing.
            key = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            key.CreateSubKey("SmartMark6").Close()
            key.Close()
            key = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
            ' GetValue returns the default "None" when "sum" is absent. Absent and "6" both select
            ' six-ball sums; any other stored value selects seven.
            If key.GetValue("sum", "None") = "None" Or key.GetValue("sum", "None") = "6" Then
                setSum = "6"
            Else
                setSum = "7"
            End If
            key.Close()
        End If
        ' Mode 1–49 makes two passes over FullResultArray: first it counts the ticks, then it
        ' copies the ticked numbers in order. If 5 and 12 are ticked, nbrOfMark6 = 2,
        ' markedNumber(1) = 5 and markedNumber(2) = 12.
        If n > 0 And n <= 49 Then
            j = 1
            Do While j <= 49
                If FullResultArray(j) = True Then
                    nbrOfMark6 = nbrOfMark6 + 1
                End If
                j = j + 1
            Loop
            j = 1
            Do While j <= 49
                If FullResultArray(j) = True Then
                    markedNumber(nbrOfMarkedBalls) = j
                    nbrOfMarkedBalls = nbrOfMarkedBalls + 1
                End If
                j = j + 1
            Loop
        ElseIf n = 777 Then
            markedNumberWeekName = currentPassWeekday
        ElseIf n = 888 Then
            totalNumber = currentPassDigit
        ElseIf n = 999 Then
            totalTotal = currentPassResult
        End If
        ' Only the y = 1976 call of mode 1–49 clears the box and writes the header. Calls for
        ' other years skip this and append under it.
        If y = 1976 And n > 0 And n <= 49 Then
            RTB.Text = ""
            ' With nothing ticked, it shows a prompt to pick numbers and disables the clear
            ' button. The year heading and draw loop below add nothing, because nbrOfMark6 is 0.
            If nbrOfMark6 = 0 Then
                toAppend = "請選擇號碼!"
                btnClearTotalBalls.Enabled = False
            Else
                toAppend = toAppend & "有 "
                ' Joins the ticked numbers as two-digit values separated by commas. Ticks 5 and 12
                ' give "有 05, 12 的期數".
                For j = 1 To nbrOfMark6
                    toAppend = toAppend & Format(markedNumber(j), "00")
                    If j < nbrOfMark6 Then
                        toAppend = toAppend & ", "
                    End If
                Next j
                toAppend = toAppend & " 的期數" & vbCrLf & vbCrLf
                btnClearTotalBalls.Enabled = True
            End If
        ElseIf n = 777 Then
            RTB.Text = ""
            toAppend = btnSameWeekday.Text & vbCrLf & vbCrLf
            testString = toAppend
        ElseIf n = 888 Then
            RTB.Text = ""
            toAppend = btnSameLastDigit.Text & vbCrLf & vbCrLf
        ElseIf y = 1976 And n = 999 Then
            RTB.Text = ""
            toAppend = btnSameDrawNumber.Text & vbCrLf & vbCrLf
        End If
        ' Captures the heading before any year title or draw line is added. The 777/888 branches
        ' at the end compare against it to detect an empty result.
        testString = toAppend
        ' Only mode 0, or mode 1–49 with ticks, gets a per-year title and zodiac picture. The
        ' comparison modes list draws without a year title.
        If n = 0 Or nbrOfMark6 > 0 Then
            ' The same (y - 1975) Mod 12 index picks both the picture and the label below. For y =
            ' 1976 the index is 1, which gives the picture at index 1 and " (龍年)".
            img12Animals.Image = ImageList12Animals.Images((y - 1975) Mod 12)
            toAppend = toAppend & y & "年六合彩攪珠結果"
            grpPassResult.Text = y & "年六合彩攪珠結果 (顯示攪珠結果, 日期, 總和, 大小, 雙單, 生肖和攪出次序)"
            ' Twelve-year cycle: index 0 labels the year as the rabbit and each step moves one
            ' animal on. For example, y = 2023 gives 48 Mod 12 = 0, which is the rabbit.
            Select Case (y - 1975) Mod 12
                Case 0
                    toAppend = toAppend & " (兔年)"
                Case 1
                    toAppend = toAppend & " (龍年)"
                Case 2
                    toAppend = toAppend & " (蛇年)"
                Case 3
                    toAppend = toAppend & " (馬年)"
                Case 4
                    toAppend = toAppend & " (羊年)"
                Case 5
                    toAppend = toAppend & " (猴年)"
                Case 6
                    toAppend = toAppend & " (雞年)"
                Case 7
                    toAppend = toAppend & " (狗年)"
                Case 8
                    toAppend = toAppend & " (豬年)"
                Case 9
                    toAppend = toAppend & " (鼠年)"
                Case 10
                    toAppend = toAppend & " (牛年)"
                Case 11
                    toAppend = toAppend & " (虎年)"
            End Select
            toAppend = toAppend & vbCrLf & vbCrLf
        End If
        ' Walks draw numbers from numberDraw down to 1, so the newest draw is printed first.
        For j = numberDraw To 1 Step -1
            ' Draw j is listed if n is 0; or n is 888 and j Mod 10 equals the digit (digit 3
            ' matches draws 3, 13, 23 …); or n is 999 and j equals the target; or n is 777 and the
            ' weekdays agree. In mode 1–49 it is listed when every ticked number appears among
            ' ResultPassArray(j, 1..7), with the seventh ball included. There is one clause for
            ' each count from 1 to 7; no clause covers eight ticks.
            If n = 0 Or _
                    (n = 888 And j Mod 10 = totalNumber) Or _
                    (n = 999 And j = totalTotal) Or _
                    (n = 777 And checkWeekName(j, y) = markedNumberWeekName) Or _
                    ((n > 0) And _
                    (nbrOfMark6 = 1 And (ResultPassArray(j, 1) = markedNumber(1) Or _
                    ResultPassArray(j, 2) = markedNumber(1) Or _
                    ResultPassArray(j, 3) = markedNumber(1) Or _
                    ResultPassArray(j, 4) = markedNumber(1) Or _
                    ResultPassArray(j, 5) = markedNumber(1) Or _
                    ResultPassArray(j, 6) = markedNumber(1) Or _
                    ResultPassArray(j, 7) = markedNumber(1)))) Or _
                    (nbrOfMark6 = 2 And (ResultPassArray(j, 1) = markedNumber(1) Or _
                    ResultPassArray(j, 2) = markedNumber(1) Or _
                    ResultPassArray(j, 3) = markedNumber(1) Or _
                    ResultPassArray(j, 4) = markedNumber(1) Or _
                    ResultPassArray(j, 5) = markedNumber(1) Or _
                    ResultPassArray(j, 6) = markedNumber(1) Or _
                    ResultPassArray(j, 7) = markedNumber(1)) And _
                    (ResultPassArray(j, 1) = markedNumber(2) Or _
                    ResultPassArray(j, 2) = markedNumber(2) Or _
                    ResultPassArray(j, 3) = markedNumber(2) Or _
                    ResultPassArray(j, 4) = markedNumber(2) Or _
                    ResultPassArray(j, 5) = markedNumber(2) Or _
                    ResultPassArray(j, 6) = markedNumber(2) Or _
                    ResultPassArray(j, 7) = markedNumber(2))) Or _
                    (nbrOfMark6 = 3 And (ResultPassArray(j, 1) = markedNumber(1) Or _
                    ResultPassArray(j, 2) = markedNumber(1) Or _
                    ResultPassArray(j, 3) = markedNumber(1) Or _
                    ResultPassArray(j, 4) = markedNumber(1) Or _
                    ResultPassArray(j, 5) = markedNumber(1) Or _
                    ResultPassArray(j, 6) = markedNumber(1) Or _
                    ResultPassArray(j, 7) = markedNumber(1)) And _
                    (ResultPassArray(j, 1) = markedNumber(2) Or _
                    ResultPassArray(j, 2) = markedNumber(2) Or _
                    ResultPassArray(j, 3) = markedNumber(2) Or _
                    ResultPassArray(j, 4) = markedNumber(2) Or _
                    ResultPassArray(j, 5) = markedNumber(2) Or _
                    ResultPassArray(j, 6) = markedNumber(2) Or _
                    ResultPassArray(j, 7) = markedNumber(2)) And _
                    (ResultPassArray(j, 1) = markedNumber(3) Or _
                    ResultPassArray(j, 2) = markedNumber(3) Or _
                    ResultPassArray(j, 3) = markedNumber(3) Or _
                    ResultPassArray(j, 4) = markedNumber(3) Or _
                    ResultPassArray(j, 5) = markedNumber(3) Or _
                    ResultPassArray(j, 6) = markedNumber(3) Or _
                    ResultPassArray(j, 7) = markedNumber(3))) Or _
                    (nbrOfMark6 = 4 And (ResultPassArray(j, 1) = markedNumber(1) Or _
                    ResultPassArray(j, 2) = markedNumber(1) Or _
                    ResultPassArray(j, 3) = markedNumber(1) Or _
                    ResultPassArray(j, 4) = markedNumber(1) Or _
                    ResultPassArray(j, 5) = markedNumber(1) Or _
                    ResultPassArray(j, 6) = markedNumber(1) Or _
                    ResultPassArray(j, 7) = markedNumber(1)) And _
                    (ResultPassArray(j, 1) = markedNumber(2) Or _
                    ResultPassArray(j, 2) = markedNumber(2) Or _
                    ResultPassArray(j, 3) = markedNumber(2) Or _
                    ResultPassArray(j, 4) = markedNumber(2) Or _
                    ResultPassArray(j, 5) = markedNumber(2) Or _
                    ResultPassArray(j, 6) = markedNumber(2) Or _
                    ResultPassArray(j, 7) = markedNumber(2)) And _
                    (ResultPassArray(j, 1) = markedNumber(3) Or _
                    ResultPassArray(j, 2) = markedNumber(3) Or _
                    ResultPassArray(j, 3) = markedNumber(3) Or _
                    ResultPassArray(j, 4) = markedNumber(3) Or _
                    ResultPassArray(j, 5) = markedNumber(3) Or _
                    ResultPassArray(j, 6) = markedNumber(3) Or _
                    ResultPassArray(j, 7) = markedNumber(3)) And _
                    (ResultPassArray(j, 1) = markedNumber(4) Or _
                    ResultPassArray(j, 2) = markedNumber(4) Or _
                    ResultPassArray(j, 3) = markedNumber(4) Or _
                    ResultPassArray(j, 4) = markedNumber(4) Or _
                    ResultPassArray(j, 5) = markedNumber(4) Or _
                    ResultPassArray(j, 6) = markedNumber(4) Or _
                    ResultPassArray(j, 7) = markedNumber(4))) Or _
                    (nbrOfMark6 = 5 And (ResultPassArray(j, 1) = markedNumber(1) Or _
                    ResultPassArray(j, 2) = markedNumber(1) Or _
                    ResultPassArray(j, 3) = markedNumber(1) Or _
                    ResultPassArray(j, 4) = markedNumber(1) Or _
                    ResultPassArray(j, 5) = markedNumber(1) Or _
                    ResultPassArray(j, 6) = markedNumber(1) Or _
                    ResultPassArray(j, 7) = markedNumber(1)) And _
                    (ResultPassArray(j, 1) = markedNumber(2) Or _
                    ResultPassArray(j, 2) = markedNumber(2) Or _
                    ResultPassArray(j, 3) = markedNumber(2) Or _
                    ResultPassArray(j, 4) = markedNumber(2) Or _
                    ResultPassArray(j, 5) = markedNumber(2) Or _
                    ResultPassArray(j, 6) = markedNumber(2) Or _
                    ResultPassArray(j, 7) = markedNumber(2)) And _
                    (ResultPassArray(j, 1) = markedNumber(3) Or _
                    ResultPassArray(j, 2) = markedNumber(3) Or _
                    ResultPassArray(j, 3) = markedNumber(3) Or _
                    ResultPassArray(j, 4) = markedNumber(3) Or _
                    ResultPassArray(j, 5) = markedNumber(3) Or _
                    ResultPassArray(j, 6) = markedNumber(3) Or _
                    ResultPassArray(j, 7) = markedNumber(3)) And _
                    (ResultPassArray(j, 1) = markedNumber(4) Or _
                    ResultPassArray(j, 2) = markedNumber(4) Or _
                    ResultPassArray(j, 3) = markedNumber(4) Or _
                    ResultPassArray(j, 4) = markedNumber(4) Or _
                    ResultPassArray(j, 5) = markedNumber(4) Or _
                    ResultPassArray(j, 6) = markedNumber(4) Or _
                    ResultPassArray(j, 7) = markedNumber(4)) And _
                    (ResultPassArray(j, 1) = markedNumber(5) Or _
                    ResultPassArray(j, 2) = markedNumber(5) Or _
                    ResultPassArray(j, 3) = markedNumber(5) Or _
                    ResultPassArray(j, 4) = markedNumber(5) Or _
                    ResultPassArray(j, 5) = markedNumber(5) Or _
                    ResultPassArray(j, 6) = markedNumber(5) Or _
                    ResultPassArray(j, 7) = markedNumber(5))) Or _
                    (nbrOfMark6 = 6 And (ResultPassArray(j, 1) = markedNumber(1) Or _
                    ResultPassArray(j, 2) = markedNumber(1) Or _
                    ResultPassArray(j, 3) = markedNumber(1) Or _
                    ResultPassArray(j, 4) = markedNumber(1) Or _
                    ResultPassArray(j, 5) = markedNumber(1) Or _
                    ResultPassArray(j, 6) = markedNumber(1) Or _
                    ResultPassArray(j, 7) = markedNumber(1)) And _
                    (ResultPassArray(j, 1) = markedNumber(2) Or _
                    ResultPassArray(j, 2) = markedNumber(2) Or _
                    ResultPassArray(j, 3) = markedNumber(2) Or _
                    ResultPassArray(j, 4) = markedNumber(2) Or _
                    ResultPassArray(j, 5) = markedNumber(2) Or _
                    ResultPassArray(j, 6) = markedNumber(2) Or _
                    ResultPassArray(j, 7) = markedNumber(2)) And _
                    (ResultPassArray(j, 1) = markedNumber(3) Or _
                    ResultPassArray(j, 2) = markedNumber(3) Or _
                    ResultPassArray(j, 3) = markedNumber(3) Or _
                    ResultPassArray(j, 4) = markedNumber(3) Or _
                    ResultPassArray(j, 5) = markedNumber(3) Or _
                    ResultPassArray(j, 6) = markedNumber(3) Or _
                    ResultPassArray(j, 7) = markedNumber(3)) And _
                    (ResultPassArray(j, 1) = markedNumber(4) Or _
                    ResultPassArray(j, 2) = markedNumber(4) Or _
                    ResultPassArray(j, 3) = markedNumber(4) Or _
                    ResultPassArray(j, 4) = markedNumber(4) Or _
                    ResultPassArray(j, 5) = markedNumber(4) Or _
                    ResultPassArray(j, 6) = markedNumber(4) Or _
                    ResultPassArray(j, 7) = markedNumber(4)) And _
                    (ResultPassArray(j, 1) = markedNumber(5) Or _
                    ResultPassArray(j, 2) = markedNumber(5) Or _
                    ResultPassArray(j, 3) = markedNumber(5) Or _
                    ResultPassArray(j, 4) = markedNumber(5) Or _
                    ResultPassArray(j, 5) = markedNumber(5) Or _
                    ResultPassArray(j, 6) = markedNumber(5) Or _
                    ResultPassArray(j, 7) = markedNumber(5)) And _
                    (ResultPassArray(j, 1) = markedNumber(6) Or _
                    ResultPassArray(j, 2) = markedNumber(6) Or _
                    ResultPassArray(j, 3) = markedNumber(6) Or _
                    ResultPassArray(j, 4) = markedNumber(6) Or _
                    ResultPassArray(j, 5) = markedNumber(6) Or _
                    ResultPassArray(j, 6) = markedNumber(6) Or _
                    ResultPassArray(j, 7) = markedNumber(6))) Or _
                    (nbrOfMark6 = 7 And (ResultPassArray(j, 1) = markedNumber(1) Or _
                    ResultPassArray(j, 2) = markedNumber(1) Or _
                    ResultPassArray(j, 3) = markedNumber(1) Or _
                    ResultPassArray(j, 4) = markedNumber(1) Or _
                    ResultPassArray(j, 5) = markedNumber(1) Or _
                    ResultPassArray(j, 6) = markedNumber(1) Or _
                    ResultPassArray(j, 7) = markedNumber(1)) And _
                    (ResultPassArray(j, 1) = markedNumber(2) Or _
                    ResultPassArray(j, 2) = markedNumber(2) Or _
                    ResultPassArray(j, 3) = markedNumber(2) Or _
                    ResultPassArray(j, 4) = markedNumber(2) Or _
                    ResultPassArray(j, 5) = markedNumber(2) Or _
                    ResultPassArray(j, 6) = markedNumber(2) Or _
                    ResultPassArray(j, 7) = markedNumber(2)) And _
                    (ResultPassArray(j, 1) = markedNumber(3) Or _
                    ResultPassArray(j, 2) = markedNumber(3) Or _
                    ResultPassArray(j, 3) = markedNumber(3) Or _
                    ResultPassArray(j, 4) = markedNumber(3) Or _
                    ResultPassArray(j, 5) = markedNumber(3) Or _
                    ResultPassArray(j, 6) = markedNumber(3) Or _
                    ResultPassArray(j, 7) = markedNumber(3)) And _
                    (ResultPassArray(j, 1) = markedNumber(4) Or _
                    ResultPassArray(j, 2) = markedNumber(4) Or _
                    ResultPassArray(j, 3) = markedNumber(4) Or _
                    ResultPassArray(j, 4) = markedNumber(4) Or _
                    ResultPassArray(j, 5) = markedNumber(4) Or _
                    ResultPassArray(j, 6) = markedNumber(4) Or _
                    ResultPassArray(j, 7) = markedNumber(4)) And _
                    (ResultPassArray(j, 1) = markedNumber(5) Or _
                    ResultPassArray(j, 2) = markedNumber(5) Or _
                    ResultPassArray(j, 3) = markedNumber(5) Or _
                    ResultPassArray(j, 4) = markedNumber(5) Or _
                    ResultPassArray(j, 5) = markedNumber(5) Or _
                    ResultPassArray(j, 6) = markedNumber(5) Or _
                    ResultPassArray(j, 7) = markedNumber(5)) And _
                    (ResultPassArray(j, 1) = markedNumber(6) Or _
                    ResultPassArray(j, 2) = markedNumber(6) Or _
                    ResultPassArray(j, 3) = markedNumber(6) Or _
                    ResultPassArray(j, 4) = markedNumber(6) Or _
                    ResultPassArray(j, 5) = markedNumber(6) Or _
                    ResultPassArray(j, 6) = markedNumber(6) Or _
                    ResultPassArray(j, 7) = markedNumber(6)) And _
                    (ResultPassArray(j, 1) = markedNumber(7) Or _
                    ResultPassArray(j, 2) = markedNumber(7) Or _
                    ResultPassArray(j, 3) = markedNumber(7) Or _
                    ResultPassArray(j, 4) = markedNumber(7) Or _
                    ResultPassArray(j, 5) = markedNumber(7) Or _
                    ResultPassArray(j, 6) = markedNumber(7) Or _
                    ResultPassArray(j, 7) = markedNumber(7))) Then
                nbrOfSameBalls = nbrOfSameBalls + 1
                ' A draw whose first ball is 0 still counts in nbrOfSameBalls, but it prints no
                ' line.
                If ResultPassArray(j, 1) <> 0 Then
                    If n = 0 Or n = 888 Or n = 777 Then
                        ' checkWeekName returns 1 to 7, which map to Sunday through Saturday. Any
                        ' other value leaves the previous draw's weekday text in place.
                        Select Case checkWeekName(j, y)
                            Case 1
                                weekDayInString = "星期日"
                            Case 2
                                weekDayInString = "星期一"
                            Case 3
                                weekDayInString = "星期二"
                            Case 4
                                weekDayInString = "星期三"
                            Case 5
                                weekDayInString = "星期四"
                            Case 6
                                weekDayInString = "星期五"
                            Case 7
                                weekDayInString = "星期六"
                        End Select
                        ' Characters 1–2 of the date string are read as the month and characters
                        ' 4–5 as the day, so "03/15" prints as "03月15日[…]".
                        toAppend = toAppend & Mid(ResultPassDateArray(j), 1, 2) & _
                                "月" & Mid(ResultPassDateArray(j), 4, 2) & "日[" & _
                                 weekDayInString & "]"
                    ElseIf n = 999 Then
                        toAppend = toAppend & y & "年"
                    End If
                    ' Draw numbers are padded to three digits and balls to two. Ball 7 is shown in
                    ' brackets, as in "(012期) - 03, 11, 19, 25, 33, 41 (08)".
                    toAppend = toAppend & "(" & Format(j, "000") & "期) - "
                    toAppend = toAppend & Format(ResultPassArray(j, 1), "00") & ", " & _
                            Format(ResultPassArray(j, 2), "00") & ", " & _
                            Format(ResultPassArray(j, 3), "00") & ", " & _
                            Format(ResultPassArray(j, 4), "00") & ", " & _
                            Format(ResultPassArray(j, 5), "00") & ", " & _
                            Format(ResultPassArray(j, 6), "00") & _
                            " (" & Format(ResultPassArray(j, 7), "00") & ")"
                    ' Only the non-ticked modes add the sum and the size and parity tags. Mode
                    ' 1–49 just ends the line.
                    If n = 0 Or n = 999 Or n = 888 Or n = 777 Then
                        If setSum = "6" Then
                            ' Also updates the legend labels, so the form shows the range matching
                            ' the chosen six-ball sum.
                            lblSmall.Text = "21至150"
                            lblLarge.Text = "151至279"
                            ' Six values of at most 49 add up to at most 294, so Short holds the
                            ' sum. The seven-ball sum reaches at most 343.
                            totalSum = ResultPassArray(j, 1) + ResultPassArray(j, 2) + _
                                    ResultPassArray(j, 3)
                            totalSum = totalSum + ResultPassArray(j, 4) + _
                                    ResultPassArray(j, 5) + ResultPassArray(j, 6)
                            toAppend = toAppend & " [總和=" & _
                                Format(totalSum, "000") & ","
                            ' The small/big cut-off depends on the year and draw number, and the
                            ' first matching period wins. Draw 70 of 1983 fails the first test and
                            ' takes 123. A 2005 sum of 150 is below 151, so it gets "小".
                            If y <= 1982 Or (y = 1983 And j < 65) Then
                                If totalSum < 111 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            ElseIf y <= 1986 Or (y = 1987 And j < 79) Then
                                If totalSum < 123 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            ElseIf y <= 1989 Or (y = 1990 And j < 8) Then
                                If totalSum < 129 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            ElseIf y <= 1995 Or (y = 1996 And j < 46) Then
                                If totalSum < 138 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            ElseIf y <= 2001 Or (y = 2002 And j < 53) Then
                                If totalSum < 144 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            Else
                                If totalSum < 151 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            End If
                        ElseIf setSum = "7" Then
                            ' Seven-ball mode uses its own legend range and a higher cut-off for
                            ' each period, because ball 7 is added to the sum.
                            lblSmall.Text = "28至174"
                            lblLarge.Text = "175至322"
                            totalSum = ResultPassArray(j, 1) + ResultPassArray(j, 2) + _
                                    ResultPassArray(j, 3)
                            totalSum = totalSum + ResultPassArray(j, 4) + _
                                    ResultPassArray(j, 5) + ResultPassArray(j, 6) + ResultPassArray(j, 7)
                            toAppend = toAppend & " [總和=" & _
                                Format(totalSum, "000") & ","
                            If y <= 1982 Or (y = 1983 And j < 65) Then
                                If totalSum < 130 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            ElseIf y <= 1986 Or (y = 1987 And j < 79) Then
                                If totalSum < 144 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            ElseIf y <= 1989 Or (y = 1990 And j < 8) Then
                                If totalSum < 151 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            ElseIf y <= 1995 Or (y = 1996 And j < 46) Then
                                If totalSum < 161 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            ElseIf y <= 2001 Or (y = 2002 And j < 53) Then
                                If totalSum < 168 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            Else
                                If totalSum < 175 Then
                                    toAppend = toAppend & "小"
                                Else
                                    toAppend = toAppend & "大"
                                End If
                            End If
                        End If
                        toAppend = toAppend & ","
                        ' 單 marks an odd sum and 雙 an even one. The sum from whichever branch ran
                        ' above is used.
                        If totalSum Mod 2 = 1 Then
                            toAppend = toAppend & "單]"
                        Else
                            toAppend = toAppend & "雙]"
                        End If
                        toAppend = toAppend & "[特碼:"
                        ' Ball 7 gets its own small/big test with the same year and draw periods.
                        ' It is small up to the period's limit, so with 24, ball 24 is small and
                        ' 25 is big.
                        If y <= 1982 Or (y = 1983 And j < 65) Then
                            If ResultPassArray(j, 7) <= 18 Then
                                toAppend = toAppend & "小"
                            Else
                                toAppend = toAppend & "大"
                            End If
                        ElseIf y <= 1986 Or (y = 1987 And j < 79) Then
                            If ResultPassArray(j, 7) <= 20 Then
                                toAppend = toAppend & "小"
                            Else
                                toAppend = toAppend & "大"
                            End If
                        ElseIf y <= 1989 Or (y = 1990 And j < 8) Then
                            If ResultPassArray(j, 7) <= 21 Then
                                toAppend = toAppend & "小"
                            Else
                                toAppend = toAppend & "大"
                            End If
                        ElseIf y <= 1995 Or (y = 1996 And j < 46) Then
                            If ResultPassArray(j, 7) <= 22 Then
                                toAppend = toAppend & "小"
                            Else
                                toAppend = toAppend & "大"
                            End If
                        ElseIf y <= 2001 Or (y = 2002 And j < 53) Then
                            If ResultPassArray(j, 7) <= 23 Then
                                toAppend = toAppend & "小"
                            Else
                                toAppend = toAppend & "大"
                            End If
                        Else
                            If ResultPassArray(j, 7) <= 24 Then
                                toAppend = toAppend & "小"
                            Else
                                toAppend = toAppend & "大"
                            End If
                        End If
                        toAppend = toAppend & ","
                        If ResultPassArray(j, 7) Mod 2 = 1 Then
                            toAppend = toAppend & "單]" & vbCrLf
                        Else
                            toAppend = toAppend & "雙]" & vbCrLf
                        End If

                    Else
                        toAppend = toAppend & vbCrLf
                    End If
                End If
            End If
        Next j
        ' Mode 0 replaces the whole box with the text built for this year and gives the box focus.
        If n = 0 Then
            If toAppend = testString Then
                toAppend = toAppend & "無"
            End If
            RTB.Text = toAppend
            RTB.Focus()
        ElseIf n = 777 Then
            ' If no draw line was added after the snapshot, "無" marks an empty result. Weekday and
            ' last-digit modes then append to the heading written earlier.
            If toAppend = testString Then
                toAppend = toAppend & "無"
            End If
            RTB.Text = RTB.Text & toAppend
            RTB.Focus()
        ElseIf n = 888 Then
            If toAppend = testString Then
                toAppend = toAppend & "無"
            End If
            RTB.Text = RTB.Text & toAppend
            RTB.Focus()
        ElseIf n = 999 Then
            ' "無" is added only on the current calendar year's call, and only if the box still
            ' holds just the heading's three lines. That means no earlier year appended a match.
            If y = DateTime.Today.Year And RTB.Lines.Length = 3 Then
                toAppend = toAppend & "無"
            End If
            RTB.Text = RTB.Text & toAppend
            RTB.Focus()
        Else
            ' Mode 1–49 appends "無" when ticks exist but no draw matched, then blank lines to
            ' separate years. DoEvents lets the box repaint between the calls of a multi-year run.
            If nbrOfSameBalls = 0 And nbrOfMark6 > 0 Then
                toAppend = toAppend & "無" & vbCrLf & vbCrLf
            ElseIf nbrOfSameBalls > 0 And nbrOfMark6 > 0 Then
                toAppend = toAppend & vbCrLf & vbCrLf
            End If
            RTB.Text = RTB.Text & toAppend
            Application.DoEvents()
        End If
        ' Coloring is never applied in mode 1–49. Draw-number mode colors only on the call whose
        ' year equals the four characters at position 5 of grpLastDraw's caption, so the whole
        ' multi-year listing is colored once.
        If chkPassColor.Checked Then
            If n > 0 And n <= 49 Then
                Exit Sub
            End If
            If (n = 999 And y = CShort((grpLastDraw.Text).Substring(5, 4))) Then
                passResultColor( _
                    RTB, _
                    "PASS")
            ElseIf n <> 999 Then
                passResultColor( _
                    RTB, _
                    "PASS")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Colors the six two-digit numbers that follow each ") " match in RTB, up to RTB.Lines.Length
    ''' - startFrom matches. Control buttons are enabled and the tab disabled while it runs, and
    ''' progress is reported through the status bar helpers. resetTime is passed straight to
    ''' initStatusBar.
    ''' </summary>
    Private Sub smartResultColor(ByRef RTB As System.Windows.Forms.RichTextBox, _
            ByVal startFrom As Byte, ByVal resetTime As Boolean)
        Dim j As Long
        Dim smartCount As Short
        Dim lineCount As Integer
        Dim currentPosition As Integer
        Dim totalLine As Short
        Dim toSelect As String
        Dim printingText As String

        smartCount = 1
        currentPosition = 0
        ' Keeps the uncolored text so a cancelled run can be rolled back.
        printingText = RTB.Text
        j = 0
        ' The cancel flag is cleared before the loop, so a cancel left over from an earlier run
        ' does not stop this one.
        cancelGeneration = False
        cmdCancel.Enabled = True
        cmdPause.Enabled = True
        tabMark6.Enabled = False
        If resetTime Then
            initStatusBar(True)
        Else
            initStatusBar(False)
        End If
        ' Caps the number of lines processed. With 53 lines and startFrom 3, at most 50 matches
        ' are colored.
        totalLine = RTB.Lines.Length - startFrom
        smartCount = 1
        currentPosition = 0
        ' Find returns -1 when no ") " remains, which ends the loop before any selection is
        ' attempted.
        lineCount = RTB.Find(") ", currentPosition, RichTextBoxFinds.MatchCase)
        Do While lineCount > -1 And smartCount <= totalLine And _
                cancelGeneration = False
            lineCount = RTB.Find(") ", currentPosition, RichTextBoxFinds.MatchCase)
            ' From each match, the first number is read 3 characters on and each next one 4
            ' further. A match at 10 reads positions 13, 17, 21, 25, 29 and 33, two characters
            ' each.
            currentPosition = lineCount
            For j = 1 To 6
                If j = 1 Then
                    currentPosition = currentPosition + 3
                    RTB.SelectionStart = currentPosition
                ElseIf j > 1 And j <= 6 Then
                    currentPosition = currentPosition + 4
                    RTB.SelectionStart = currentPosition
                End If
                RTB.SelectionLength = 2
                toSelect = RTB.SelectedText
                ' Each number from 1 to 49 appears in exactly one of the three lists, so it gets
                ' red, blue or green. A value outside 1–49 keeps its current color.
                Select Case CShort(toSelect)
                    Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, _
                          40, 45, 46
                        RTB.SelectionColor = Color.Red
                    Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, _
                          42, 47, 48
                        RTB.SelectionColor = Color.Blue
                    Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, _
                          43, 44, 49
                        RTB.SelectionColor = Color.Green
                End Select
            Next j
            ' Moves the search start past the sixth number, so the next Find looks beyond this
            ' group.
            currentPosition = currentPosition + 2
            updateStatusBar("填上顏色 計算中: ", smartCount, totalLine, "期")
            smartCount = smartCount + 1
        Loop
        ' On cancel, assigning Text puts back the plain saved text and drops every color applied
        ' so far. The smart-color checkbox is also unchecked.
        If cancelGeneration Then
            RTB.Text = printingText
            chkSmartColor.Checked = False
        End If
        ' Controls and the status bar are restored on both paths, whether the run finished or was
        ' cancelled.
        tabMark6.Enabled = True
        cmdCancel.Enabled = False
        cmdPause.Enabled = False
        resetStatusBar()
    End Sub
End Class
