Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing.Printing
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the header text for a generated ticket set into titleResultGen: a title line, the
    ''' style label, the selected numbers, the ticket count with its cost, and the guarantee
    ''' sentence. Only "FILTER" and "SMART" reset titleResultGen. Any other value of type keeps what
    ''' the field already held, appends the numbers and cost to it, and adds no guarantee sentence
    ''' because Line stays empty.
    ''' </summary>
    Private Sub genSmartTitle(ByVal type As String)
        ' Long counter for the number loop. The For bound comes from CByte and is widened to Long.
        ' Inside the loop the same Long is compared with a fresh Byte parse, which VB also widens,
        ' so the comparison is exact for every count the parse accepts. The counter is also the
        ' Result index, so pass n reads Result(n).
        Dim ctr As Long
        ' Starts empty so that some inputs drop the guarantee part instead of failing: a count
        ' outside 7 to 49, a style with no row for the current count, or a type other than the two
        ' handled ones. In those cases the title ends right after the closing bracket of the cost,
        ' with no "計算結果:" header and no trailing line break.
        Dim Line As String = ""

        ' The two branches lay out the heading differently. FILTER puts the style label and a " -
        ' " separator on one line and leaves that line open while filterTitle runs. SMART closes
        ' the label line at once with a blank line after it. In both branches, if no optStyle
        ' button is checked, no label is written. In FILTER the separator is then left out too.
        If type = "FILTER" Then
            ' Assigning here instead of appending drops any title left from an earlier call.
            titleResultGen = "六合彩聰明組合" + VB.ChrW(13) & VB.ChrW(10)
            ' The ElseIf order tests optStyle1 first and stops at the first checked button, so if
            ' several were checked at once the lowest number would decide the label. The SMART
            ' chain and the guarantee cases that test buttons use the same order, so the label and
            ' the sentence come from the same button.
            If (optStyle1.Checked) Then
                ' With optStyle1 checked, titleResultGen now ends in "組合1 - " with no line break
                ' after the separator, so anything appended next stays on the label line.
                titleResultGen = titleResultGen + "組合1" + " - "
            ElseIf (optStyle2.Checked) Then
                titleResultGen = titleResultGen + "組合2" + " - "
            ElseIf (optStyle3.Checked) Then
                titleResultGen = titleResultGen + "組合3" + " - "
            ElseIf (optStyle4.Checked) Then
                titleResultGen = titleResultGen + "組合4" + " - "
            ElseIf (optStyle5.Checked) Then
                titleResultGen = titleResultGen + "組合5" + " - "
            ElseIf (optStyle6.Checked) Then
                titleResultGen = titleResultGen + "組合6" + " - "
            ElseIf (optStyle7.Checked) Then
                titleResultGen = titleResultGen + "組合7" + " - "
            ElseIf (optStyle8.Checked) Then
                titleResultGen = titleResultGen + "組合8" + " - "
            ElseIf (optStyle9.Checked) Then
                ' optStyle9 is the last button tested. With none of the nine checked, nothing is
                ' added, and when filterTitle is called the string still ends right after the CRLF
                ' of the title line.
                titleResultGen = titleResultGen + "組合9" + " - "
            End If
            ' The call sits after the label chain and before the closing line breaks. If
            ' filterTitle appends to titleResultGen, its text continues the label line after the
            ' separator. Moving the call below the next statement would put that text after the
            ' blank line, beside the selected-number count.
            filterTitle()
            ' Two CRLF pairs end the label line and leave one empty line before the
            ' selected-number count.
            titleResultGen = titleResultGen & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
        ElseIf type = "SMART" Then
            ' Assigns rather than appends, for the same reason as the FILTER branch. It joins with
            ' & where FILTER uses +. With two String operands both only concatenate, so the first
            ' line comes out the same.
            titleResultGen = "六合彩聰明組合" & VB.ChrW(13) & VB.ChrW(10)
            ' For a given button the label is the same 組合 text as in the FILTER branch. Switching
            ' between the two types changes only the separator and line endings around it, not the
            ' style number shown.
            If (optStyle1.Checked) Then
                ' Each SMART label ends with two CRLF pairs, one to end the line and one for a
                ' blank line. The number count then starts after the same gap that FILTER leaves.
                titleResultGen = titleResultGen + "組合1" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
            ElseIf (optStyle2.Checked) Then
                ' + binds more tightly than &, so titleResultGen + "組合2" is joined first and the
                ' line breaks are added to that result. With String operands the outcome is the
                ' same as writing the whole line with &.
                titleResultGen = titleResultGen + "組合2" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
            ElseIf (optStyle3.Checked) Then
                titleResultGen = titleResultGen + "組合3" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
            ElseIf (optStyle4.Checked) Then
                titleResultGen = titleResultGen + "組合4" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
            ElseIf (optStyle5.Checked) Then
                titleResultGen = titleResultGen + "組合5" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
            ElseIf (optStyle6.Checked) Then
                titleResultGen = titleResultGen + "組合6" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
            ElseIf (optStyle7.Checked) Then
                titleResultGen = titleResultGen + "組合7" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
            ElseIf (optStyle8.Checked) Then
                titleResultGen = titleResultGen + "組合8" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
            ElseIf (optStyle9.Checked) Then
                ' When no button is checked, SMART writes only the title line before the count,
                ' with no blank line between them. FILTER in the same state still appends its two
                ' CRLF pairs, so its count line has at least one blank line above it that SMART
                ' lacks.
                titleResultGen = titleResultGen + "組合9" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10)
            End If
        End If

        ' The count is shown as the label text stands, e.g. "選取號碼: 12個". The loop below parses
        ' that same text to decide how many numbers to list.
        titleResultGen = titleResultGen & "選取號碼: " & lblTotalBalls.Text & "個" & VB.ChrW(13) & VB.ChrW(10)
        ' CByte parses the label text, so it must read as a number from 0 to 255. Fractions are
        ' rounded. Empty or non-numeric text throws InvalidCastException, and a number above 255
        ' throws OverflowException, before the cost and guarantee are added. The upper bound is
        ' read once, when the loop starts. A count of 0 writes no numbers and leaves the line
        ' under "選取號碼: 0個" empty. Result is read from index 1 upward, so slot 0 is never shown,
        ' and the array must hold an element at every index up to the count.
        For ctr = 1 To CByte(lblTotalBalls.Text)
            ' The "00" pattern pads single digits, so every number takes two characters. Example:
            ' Result(1) to Result(3) holding 3, 18 and 41 give "03, 18, 41".
            titleResultGen = titleResultGen + VB.Format(Result(ctr), "00")
            ' The separator goes only between numbers, so the list never ends with a comma. The
            ' label is parsed again on each pass and gives the same value as the loop bound.
            If ctr < CByte(lblTotalBalls.Text) Then
                ' With a count of 1 the test is false on the only pass, so this line never runs
                ' and the list is a single two-digit number. For larger counts it runs one time
                ' fewer than the count.
                titleResultGen = titleResultGen & ", "
            End If
        Next ctr

        ' A filtered set always gets the fixed sentence saying it has no win guarantee, whatever
        ' the count or style. Like every SMART sentence, it ends with a blank line and the "計算結果:"
        ' header, so both types close the title the same way.
        If type = "FILTER" Then
            ' This sentence is set without looking at the count, so a FILTER title gets it for any
            ' count the loop accepted. That includes counts below 7 or above 49, which SMART maps
            ' to no sentence. The FILTER path also skips the third CByte parse that the Select
            ' below performs.
            Line = "中獎保証: 已過濾的聰明組合沒有任何中獎保証" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
        ElseIf type = "SMART" Then

            ' Picks the guarantee sentence by selected-number count (7 to 49), then by checked
            ' style. Each sentence reads "if X of the selected numbers are drawn, at least 1
            ' ticket matches Y or more". The notes below write that as X→Y. In every row X is at
            ' least Y, and Y runs from 3 to 5. A count outside 7 to 49 matches no Case and leaves
            ' Line empty. A style number has no fixed meaning across counts. Style 2 is 4→4 at 7
            ' numbers but 6→5 at 8. 3→3 is style 1 at 7 numbers but style 5 at 12. Read each row
            ' only with its own count.
            Select Case CByte(lblTotalBalls.Text)
                ' Seven numbers, styles 1 to 3: 3→3, 4→4, 5→5. Style 4 or higher has no row here
                ' and leaves Line empty.
                Case 7
                    ' Each Case body is an If chain with no Else. A button outside the chain and
                    ' the state with no checked button both fall through with Line still empty.
                    ' Example: 7 numbers with optStyle2 checked sets the 4→4 sentence, then a
                    ' blank line and the 計算結果 header.
                    If optStyle1.Checked Then
                        ' Every sentence built in this Select has the same tail: two CRLF pairs,
                        ' then 計算結果: and one more CRLF. Because Line is appended last, that header
                        ' becomes the final line of the title and the text ends with a line break.
                        ' FILTER's fixed sentence ends the same way.
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        ' From 7 to 25 numbers, the 5→5 row is always the highest style that has a
                        ' sentence at that count. At seven that is style 3; at twenty-five it is
                        ' style 9.
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Eight numbers, styles 1 to 4: 3→3, 6→5, 4→4, 5→5. The 6→5 row sits between the
                ' all-match rows, so style order here does not follow the size of the guaranteed
                ' match.
                Case 8
                    ' At eight numbers 3→3 is still style 1, as at seven, but style 2 now gives
                    ' 6→5 instead of 4→4. The same checked button therefore yields a different
                    ' sentence when the count moves from 7 to 8.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        ' 6→5 is the one row at eight numbers where X exceeds Y: six of the eight
                        ' selected numbers must be drawn before a 5-match is promised. Every other
                        ' row at this count has X equal to Y.
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Nine numbers, styles 1 to 6: 4→3, 5→4, 3→3, 6→5, 4→4, 5→5. Styles 7 to 9 get no
                ' sentence.
                Case 9
                    ' Nine is the first count whose style 1 promises less than the drawn amount,
                    ' 4→3. At seven and eight, style 1 is 3→3.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        ' The 3→3 sentence moves as the count grows. It is style 1 at 7 and 8,
                        ' style 3 here, style 4 at 10 and 11, and style 5 at 12. Code that maps a
                        ' style number to a guarantee must therefore key on both count and style.
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Ten numbers, styles 1 to 7: 6→4, 4→3, 5→4, 3→3, 6→5, 4→4, 5→5. Style 1 here
                ' promises a 4-match, while at nine and eleven numbers style 1 promises a 3-match.
                Case 10
                    ' Ten is the smallest count whose table has a 6→4 row. None of the rows at 7,
                    ' 8 or 9 pairs six drawn numbers with a 4-match.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        ' 4→3 is style 2 at ten but style 1 at nine and at eleven, so optStyle1
                        ' and optStyle2 trade this sentence as the count steps through 9, 10 and
                        ' 11.
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        ' 5→4 is style 2 at nine, style 3 here and at eleven, then style 4 at
                        ' twelve, each time pushed one place later by a row added in front of it.
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Eleven numbers, styles 1 to 7: 4→3, 6→4, 5→4, 3→3, 6→5, 4→4, 5→5. Styles 8 and 9
                ' get no sentence.
                Case 11
                    ' Eleven's table is ten's with the first two styles traded, so 4→3 becomes
                    ' style 1 and 6→4 style 2. From optStyle3 to optStyle7 both counts give the
                    ' same sentence.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Twelve numbers, styles 1 to 8: 5→3, 4→3, 6→4, 5→4, 3→3, 6→5, 4→4, 5→5.
                Case 12
                    ' Twelve's rows are eleven's with 5→3 put in front, so each eleven row sits
                    ' one style higher here. 4→3 moves from style 1 to style 2, 6→4 from 2 to 3,
                    ' and so on up to 5→5 at style 8.
                    If optStyle1.Checked Then
                        ' Twelve is the first count with a 5→3 row and the first with eight
                        ' styles. optStyle8 gets a sentence here but not at eleven, and optStyle9
                        ' still gets none.
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Thirteen numbers, all nine styles: 6→3, 5→3, 4→3, 6→4, 3→3, 5→4, 6→5, 4→4, 5→5.
                ' Styles 7 and 8 here are swapped compared with counts 14, 15, 17 and 18, whose
                ' rows are otherwise the same.
                Case 13
                    ' Thirteen is the first count where all nine buttons get a sentence. Its style
                    ' 1 row, 6→3, stays style 1 at every count from 13 to 32, at 35 and 36, and
                    ' from 40 to 49. Counts 33, 34 and 37 to 39 start with 5→3 instead.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle9.Checked Then
                        ' At thirteen the 5→5 sentence needs optStyle9. At twelve the same
                        ' sentence comes from optStyle8.
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Fourteen numbers, and likewise 15, 17 and 18: 6→3, 5→3, 4→3, 6→4, 3→3, 5→4, 4→4,
                ' 6→5, 5→5. Each count has its own copy of this table, so a change to one does not
                ' carry over to the others.
                Case 14
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle9.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Row for row a copy of the fourteen table. Example: 15 numbers with optStyle6
                ' gives 5→4, the same as 14, while optStyle6 at 16 gives 4→4 because the 5→4 row
                ' is absent there.
                Case 15
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle9.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Sixteen numbers, styles 1 to 8: the fourteen-number table without its 5→4 row.
                ' Styles 6 to 8 here therefore match styles 7 to 9 there, and style 9 gets no
                ' sentence.
                Case 16
                    ' Sixteen's first five styles give the same sentences as fourteen's. The two
                    ' counts first differ at optStyle6.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    ' With optStyle9 checked at sixteen numbers, the chain sets nothing and Line
                    ' stays empty. The same button gives 5→5 at fifteen and seventeen.
                    Exit Select
                ' Same nine rows as fourteen and fifteen. Among counts 13 to 18, sixteen is the
                ' only one with fewer than nine styles.
                Case 17
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle9.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Last count that uses the fourteen table. At nineteen the table shrinks to six
                ' styles, and optStyle2 changes from 5→3 to 6→4.
                Case 18
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle9.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Nineteen numbers, only six styles: 6→3, 6→4, 5→4, 4→4, 6→5, 5→5. There is no
                ' 5→3, 4→3 or 3→3 row at this count, and styles 7 to 9 get no sentence.
                Case 19
                    ' Nineteen is the only count from 7 to 35 without a 3→3 row. Every style here
                    ' except style 1 promises at least a 4-match.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Twenty numbers, styles 1 to 8: 6→3, 5→3, 6→4, 3→3, 5→4, 4→4, 6→5, 5→5. There is
                ' no 4→3 row at this count.
                Case 20
                    ' Twenty and twenty-two give the same sentence for styles 1, 2 and 4. From
                    ' optStyle5 on, the same button gives a different row at the two counts, e.g.
                    ' style 5 is 5→4 here but 6→4 at twenty-two.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Twenty-one numbers, styles 1 to 8: 6→3, 5→3, 3→3, 6→4, 5→4, 4→4, 6→5, 5→5. The
                ' 3→3 row is style 3 here but style 4 at twenty and at twenty-two.
                Case 21
                    ' Compared with twenty, only styles 3 and 4 trade places: 3→3 is style 3 and
                    ' 6→4 is style 4 here. optStyle1, optStyle2 and optStyle5 to optStyle8 give
                    ' identical sentences at both counts.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Twenty-two numbers, and likewise 23 to 25, all nine styles: 6→3, 5→3, 4→3, 3→3,
                ' 6→4, 5→4, 4→4, 6→5, 5→5. Here 3→3 comes before 6→4, the reverse of counts 13 to
                ' 18.
                Case 22
                    ' Twenty-two's nine rows are twenty-one's with 4→3 inserted at style 3. From
                    ' style 3 on, the twenty-one row at style n becomes style n+1 here, e.g. 3→3
                    ' goes from style 3 to style 4.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle9.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Copy of the twenty-two table. Example: 23 numbers with optStyle4 gives 3→3,
                ' while the same button at twenty-one gives 6→4.
                Case 23
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle9.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Copy of the twenty-two table. Example: 24 numbers with optStyle9 gives 5→5,
                ' while at 26 that button sets nothing.
                Case 24
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle9.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Copy of the twenty-two table and the last count with nine styles. The counts
                ' that give all nine buttons a sentence are 13 to 15, 17, 18 and 22 to 25.
                Case 25
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle8.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle9.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Twenty-six numbers, and likewise 27 to 30, styles 1 to 7: the first seven rows
                ' of the twenty-two table. From this count up, the only row that promises a
                ' 5-match is 6→5 at 49.
                Case 26
                    ' Example of the cut from nine styles to seven: optStyle8 gives 6→5 at 25 but
                    ' leaves Line empty here. optStyle1 to optStyle7 give the same sentence at
                    ' both counts.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Copy of the twenty-six table. Example: 27 numbers with optStyle7 gives 4→4,
                ' while optStyle8 or no checked button leaves Line empty.
                Case 27
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Copy of the twenty-six table. Example: 28 numbers with optStyle3 gives 4→3.
                Case 28
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Copy of the twenty-six table. Example: optStyle5 at 29 numbers gives 6→4, the
                ' same as at 22 to 30.
                Case 29
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Copy of the twenty-six table and the last count with a 4→3 or a 4→4 row. From 31
                ' up neither appears.
                Case 30
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle6.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle7.Checked Then
                        Line = "中獎保証: 如果選中其中 4 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Thirty-one and thirty-two numbers, styles 1 to 5: 6→3, 5→3, 3→3, 6→4, 5→4.
                Case 31
                    ' Thirty-one is thirty's table without its 4→3 and 4→4 rows. 3→3 therefore
                    ' moves from style 4 to style 3, and 6→4 and 5→4 follow as styles 4 and 5.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Copy of the thirty-one table. Example: 32 numbers with optStyle5 gives 5→4, and
                ' optStyle6 or higher leaves Line empty.
                Case 32
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle5.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Thirty-three and thirty-four numbers, styles 1 to 4: 5→3, 3→3, 6→4, 5→4. Style 1
                ' here starts at 5→3, not 6→3.
                Case 33
                    ' Thirty-three is thirty-one's table without 6→3, so each remaining row sits
                    ' one style lower: 5→3 at 1, 3→3 at 2, 6→4 at 3 and 5→4 at 4.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Copy of the thirty-three table. Example: 34 numbers with optStyle2 gives 3→3,
                ' while the same button at 35 gives 5→3.
                Case 34
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Thirty-five numbers, styles 1 to 4: 6→3, 5→3, 3→3, 6→4. This is the largest
                ' count with a 3→3 row.
                Case 35
                    ' Thirty-five is thirty-one's table without its last row, 5→4. optStyle5 has a
                    ' sentence at 31 and 32 but not here.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 3 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle4.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Thirty-six numbers, styles 1 to 3: 6→3, 5→3, 6→4.
                Case 36
                    ' Thirty-six is thirty-five's table without 3→3, so 6→4 moves from style 4 up
                    ' to style 3 and optStyle4 sets nothing.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Thirty-seven to thirty-nine numbers, styles 1 and 2 only: 5→3 and 6→4.
                Case 37
                    ' Thirty-seven keeps only 5→3 and 6→4. Example: optStyle3 leaves Line empty
                    ' here, though it gives 6→4 at 36.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                Case 38
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Last count whose style 1 is 5→3. At 40, 6→3 returns as style 1 and pushes 5→3 to
                ' style 2, so optStyle1 gives 5→3 at 39 and 6→3 at 40.
                Case 39
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Forty numbers, styles 1 to 3: 6→3, 5→3, 6→4, the same as thirty-six.
                Case 40
                    ' Forty is the largest count with a 5→3 row. From 41 up, every row in the
                    ' table needs six drawn numbers.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 5 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle3.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Forty-one and forty-two numbers, styles 1 and 2: 6→3 and 6→4.
                Case 41
                    ' Both rows at 41 and 42 need six of the selected numbers drawn, and the style
                    ' only chooses between a 3-match and a 4-match.
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' Same two rows as forty-one. Example: optStyle3 at 42 leaves Line empty, though
                ' at 40 it gives 6→4.
                Case 42
                    If optStyle1.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf optStyle2.Checked Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
                    Exit Select
                ' From 43 to 48 the sentence ignores the style buttons. Every style, including no
                ' checked style at all, gets 6→3.
                Case 43
                    ' Line is set with no If around it, so from 43 to 48 Line is never empty after
                    ' the Select. At the other counts from 7 to 49, an unmatched or missing style
                    ' can leave it empty.
                    Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    Exit Select
                Case 44
                    Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    Exit Select
                Case 45
                    Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    Exit Select
                Case 46
                    Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    Exit Select
                Case 47
                    Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    Exit Select
                Case 48
                    ' Last of the counts that ignore the buttons. At 49 the style is tested again.
                    Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    Exit Select
                ' Forty-nine numbers: styles 1 to 3 give 6→3, 6→4 and 6→5. Above 42 this is the
                ' only count whose sentence depends on the style. A style above 3 leaves Line
                ' empty.
                Case 49
                    ' Last Case, with no Exit Select after its chain; control reaches End Select
                    ' either way. A parsed count from 50 to 255 passes CByte but matches no Case,
                    ' so Line stays empty and the title ends at the cost.
                    If (optStyle1.Checked) Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 3 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf (optStyle2.Checked) Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 4 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    ElseIf (optStyle3.Checked) Then
                        Line = "中獎保証: 如果選中其中 6 個號碼, 至少有 1 注中 5 個號碼或以上" & VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "計算結果:" & VB.ChrW(13) & VB.ChrW(10)
                    End If
            End Select
        End If

        ' Adds a blank line after the numbers, then the ticket count and cost, then the guarantee
        ' sentence. TotalTickets is joined with &, so it is turned into text rather than taken
        ' into a numeric +. The cost is TotalTickets times chargeForTicket, which FormatNumber
        ' rounds to no decimals using the system's digit grouping. Example: 28 tickets at 10 give
        ' "注數 : 28注 ($280)". 1200 tickets at 10 give "$12,000" where the comma is the group
        ' separator, while the count itself stays "1200" with no grouping.
        titleResultGen = titleResultGen + VB.ChrW(13) & VB.ChrW(10) & VB.ChrW(13) & VB.ChrW(10) & "注數 : " & TotalTickets & "注 ($" & _
            FormatNumber(TotalTickets * chargeForTicket, 0) & ")" & VB.ChrW(13) & VB.ChrW(10) & Line
    End Sub

End Class
