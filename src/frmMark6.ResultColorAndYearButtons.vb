' Colours the numbers printed in the form's result RichTextBoxes, and wires up the style options
' and the per-year buttons. passResultColor, otherResultColor and checkResultColor follow one
' pattern: save the plain text, disable tabMark6, enable cmdCancel and cmdPause, then walk the
' text. The walk searches for a marker, steps fixed character offsets to each two-digit number and
' colours it by one of three fixed number groups, reporting progress through updateStatusBar. Each
' run checks the shared cancelGeneration flag before every entry; on cancel it writes the saved
' text back and unchecks its option box. The optStyle handlers either switch to optInSequence or
' regenerate through genSmartResult, and each cmdNNNN button forwards its number to
' printPassResultButtons.
Option Strict Off
Option Explicit On
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' txtResult1 to txtResult6 hold the numbers checkResultColor matches first; each must contain
    ''' text CShort can parse, or that method throws when it reaches the comparison.
    ''' </summary>
    Public WithEvents txtResult1 As System.Windows.Forms.TextBox
    Public WithEvents txtResult2 As System.Windows.Forms.TextBox
    Public WithEvents txtResult3 As System.Windows.Forms.TextBox
    Public WithEvents txtResult4 As System.Windows.Forms.TextBox
    Public WithEvents txtResult5 As System.Windows.Forms.TextBox
    Public WithEvents txtResult6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' txtResult7 is compared only when a number matches none of txtResult1 to txtResult6, and a
    ''' match gets the same three-colour palette.
    ''' </summary>
    Public WithEvents txtResult7 As System.Windows.Forms.TextBox
    
    ''' <summary>
    ''' Colours every entry's seven numbers, in one of two fixed layouts chosen by type; only "PASS"
    ''' and "OTHER" move between numbers. PASS entries also have two labelled fields whose
    ''' single-character values are coloured.
    ''' </summary>
    Private Sub passResultColor(ByRef RTB As System.Windows.Forms.RichTextBox, ByVal type As String)
        Dim i As Short
        Dim startPosi As Integer
        Dim count As Long
        Dim endPosi As Integer

        i = 1
        startPosi = 0

        Dim num As Short
        Dim RTF As String

        ' RTF keeps only the plain text, so writing it back on cancel also strips every colour
        ' applied so far.
        RTF = RTB.Text
        count = 0

        ' cancelGeneration is reset before the loop so a cancel from an earlier run cannot stop
        ' this one; cmdCancel and cmdPause are enabled only for the length of the run.
        cancelGeneration = False
        cmdCancel.Enabled = True
        cmdPause.Enabled = True
        tabMark6.Enabled = False
        initStatusBar(True)
        ' num caps the iterations at the line count minus three; for example 53 lines give at most
        ' 50 entries, even if more markers follow.
        num = RTB.Lines.Length - 3
        i = 1
        startPosi = 0
        ' This first search only decides whether the loop runs at all; inside the loop the same
        ' search is repeated from startPosi, which each iteration leaves past the previous entry.
        endPosi = RTB.Find("期)", startPosi, RichTextBoxFinds.MatchCase)
        ' The loop stops on the first of: no marker left, num entries done, or cancelGeneration
        ' set. The flag is tested only between entries, so a cancel lets the current entry finish
        ' first.
        Do While endPosi > -1 And i <= num And Not cancelGeneration
            endPosi = RTB.Find("期)", startPosi, RichTextBoxFinds.MatchCase)
            startPosi = endPosi
            ' Worked example: with the marker at index 10, the first number is read at 15–16; in
            ' PASS layout the next ones start at 19, 23, 27 and so on, in OTHER layout at 24, 33,
            ' 42.
            For count = 1 To 7
                If count > 1 And count <= 7 Then
                    If type = "PASS" Then
                        startPosi = startPosi + 4
                    ElseIf type = "OTHER" Then
                        startPosi = startPosi + 9
                    End If
                    RTB.SelectionStart = startPosi
                Else
                    startPosi = startPosi + 5
                    RTB.SelectionStart = startPosi
                End If
                RTB.SelectionLength = 2
                ' CShort throws if the two selected characters are not numeric, so the layout
                ' offsets must land exactly on each number. Values in none of the three groups,
                ' such as 0, keep their current colour.
                Select Case CShort(RTB.SelectedText)
                    Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                        RTB.SelectionColor = System.Drawing.Color.Red
                    Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                        RTB.SelectionColor = System.Drawing.Color.Blue
                    Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                        RTB.SelectionColor = System.Drawing.Color.Green
                End Select
            Next count
            ' Each labelled field is found by searching forward from the last number. Single
            ' characters at fixed offsets from the label are then coloured: +7 and +9 after 總和, +3
            ' and +5 after 特碼. 大 turns green, 小 orange, 雙 purple and 單 orange-red; any other
            ' character is left alone.
            If type = "PASS" Then
                endPosi = RTB.Find("總和", startPosi, RichTextBoxFinds.MatchCase)
                'Color 大細
                RTB.SelectionStart = endPosi + 7
                RTB.SelectionLength = 1
                Select Case RTB.SelectedText
                    Case "大"
                        RTB.SelectionColor = System.Drawing.Color.Green
                    Case "小"
                        RTB.SelectionColor = System.Drawing.Color.Orange
                End Select
                'Color 單雙
                RTB.SelectionStart = endPosi + 9
                RTB.SelectionLength = 1
                Select Case RTB.SelectedText
                    Case "雙"
                        RTB.SelectionColor = System.Drawing.Color.Purple
                    Case "單"
                        RTB.SelectionColor = System.Drawing.Color.OrangeRed
                End Select
                endPosi = RTB.Find("特碼", startPosi, RichTextBoxFinds.MatchCase)
                'Color 大細
                RTB.SelectionStart = endPosi + 3
                RTB.SelectionLength = 1
                Select Case RTB.SelectedText
                    Case "大"
                        RTB.SelectionColor = System.Drawing.Color.Green
                    Case "小"
                        RTB.SelectionColor = System.Drawing.Color.Orange
                End Select
                'Color 單雙
                RTB.SelectionStart = endPosi + 5
                RTB.SelectionLength = 1
                Select Case RTB.SelectedText
                    Case "雙"
                        RTB.SelectionColor = System.Drawing.Color.Purple
                    Case "單"
                        RTB.SelectionColor = System.Drawing.Color.OrangeRed
                End Select
                startPosi = endPosi
            ElseIf type = "OTHER" Then
                ' In OTHER layout there are no labelled fields; the position moves 8 characters
                ' past the last number before the next marker search.
                startPosi = startPosi + 8
            End If
            ' updateStatusBar is given i of num after each finished entry.
            updateStatusBar("填上顏色 計算中: ", i, num, "期")
            i = i + 1
        Loop
        ' On cancel the saved plain text replaces the coloured text and chkPassColor is unchecked,
        ' so the option does not stay on for a result whose colours were removed.
        If cancelGeneration Then
            RTB.Text = RTF
            chkPassColor.Checked = False
        End If
        ' These four steps run whether or not the run was cancelled, putting the controls back to
        ' their idle state.
        tabMark6.Enabled = True
        cmdCancel.Enabled = False
        cmdPause.Enabled = False
        resetStatusBar()
    End Sub
	
    ''' <summary>
    ''' Colours each entry's seven numbers with the same palette, and also colours the count printed
    ''' after each number. The counts are compared with gap counts rebuilt from loadpass data for
    ''' every entry. The rebuild runs inside the loop, so the cost grows with the number of entries
    ''' times the rows loaded.
    ''' </summary>
    Private Sub otherResultColor(ByRef RTB As System.Windows.Forms.RichTextBox)
        Dim startPosi As Integer
        Dim endPosi As Integer
        Dim count As Long
        Dim RTF As String
        Dim lastact As String
        ' tmpRS receives rows of seven numbers from loadpass, with tR set to the row count.
        ' performance(b) counts how many consecutive rows number b has been absent, with indexes 1
        ' to 49 being the numbers.
        Dim tmpRS(157, 8) As Short
        Dim performance(50) As Short
        Dim i, b As Short
        Dim tR As Byte
        Dim tempRTB As Short
        Dim tempStartPosi As Short
        Dim tempEndPosi As Integer
        Dim count2 As Short
        Dim num As Short

        startPosi = 0

        RTF = RTB.Text
        count = 0

        ' The text must begin with four digits; that value is what loadpass is asked for, and
        ' tempRTB - 1 selects the preceding set.
        tempRTB = CShort(RTB.Text.Substring(0, 4))

        cancelGeneration = False
        cmdCancel.Enabled = True
        cmdPause.Enabled = True
        tabMark6.Enabled = False
        initStatusBar(True)
        num = RTB.Lines.Length - 3
        i = 1
        startPosi = 0
        endPosi = RTB.Find("期)", startPosi, RichTextBoxFinds.MatchCase)
        ' Same stopping rule as in passResultColor: no marker, num entries reached, or
        ' cancelGeneration seen between entries.
        Do While endPosi > -1 And i <= num And Not cancelGeneration
            ' performance is rebuilt from zero for every entry because Array.Sort at the end of
            ' the previous iteration reordered it.
            Array.Clear(performance, 0, performance.Length)
            ' When the leading value exceeds 1976, the whole preceding set is replayed first so
            ' that gaps carry over from it; at 1976 or below, counting starts with the current set
            ' only.
            If tempRTB > 1976 Then
                Call loadpass(tempRTB - 1, tmpRS, tR, "SORT")
                For tempStartPosi = 1 To tR
                    ' Each row adds one to every counter, then zeroes the seven numbers drawn in
                    ' it. After all rows, performance(b) is how many rows have passed since b last
                    ' appeared; for example it is 3 if b was last drawn three rows before the end.
                    For b = 1 To 49
                        performance(b) = performance(b) + 1
                    Next b
                    For count2 = 1 To 7
                        performance(tmpRS(tempStartPosi, count2)) = 0
                    Next count2
                    ' The first matching branch forces a range of high numbers to zero for that
                    ' row. 37–49 are zeroed below 1983 or before row 64 of 1983; 41–49 through row
                    ' 78 of 1987; 43–49 through row 7 of 1990; 46–49 through row 45 of 1996; 48–49
                    ' through row 52 of 2002. Later rows let those numbers accumulate.
                    If tempRTB - 1 < 1983 Or (tempRTB - 1 = 1983 And tempStartPosi < 64) Then
                        performance(37) = 0
                        performance(38) = 0
                        performance(39) = 0
                        performance(40) = 0
                        performance(41) = 0
                        performance(42) = 0
                        performance(43) = 0
                        performance(44) = 0
                        performance(45) = 0
                        performance(46) = 0
                        performance(47) = 0
                        performance(48) = 0
                        performance(49) = 0
                    ElseIf tempRTB - 1 < 1987 Or (tempRTB - 1 = 1987 And tempStartPosi <= 78) Then
                        performance(41) = 0
                        performance(42) = 0
                        performance(43) = 0
                        performance(44) = 0
                        performance(45) = 0
                        performance(46) = 0
                        performance(47) = 0
                        performance(48) = 0
                        performance(49) = 0
                    ElseIf tempRTB - 1 < 1990 Or (tempRTB - 1 = 1990 And tempStartPosi <= 7) Then
                        performance(43) = 0
                        performance(44) = 0
                        performance(45) = 0
                        performance(46) = 0
                        performance(47) = 0
                        performance(48) = 0
                        performance(49) = 0
                    ElseIf tempRTB - 1 < 1996 Or (tempRTB - 1 = 1996 And tempStartPosi <= 45) Then
                        performance(46) = 0
                        performance(47) = 0
                        performance(48) = 0
                        performance(49) = 0
                    ElseIf tempRTB - 1 < 2002 Or (tempRTB - 1 = 2002 And tempStartPosi <= 52) Then 'There were 47, 2002.8.31
                        performance(48) = 0
                        performance(49) = 0
                    End If
                Next tempStartPosi
                End If
            ' The current set is replayed only up to row num - i, so later entries count fewer
            ' rows. With num 10, entry 1 uses rows 1–9 and entry 10 uses none, leaving only the
            ' preceding set's gaps.
            Call loadpass(tempRTB, tmpRS, tR, "SORT")
            For tempStartPosi = 1 To num - i
                For b = 1 To 49
                    performance(b) = performance(b) + 1
                Next b
                For count2 = 1 To 7
                    performance(tmpRS(tempStartPosi, count2)) = 0
                Next count2
                ' Same cut-offs as for the preceding set, tested against tempRTB itself instead of
                ' tempRTB - 1.
                If tempRTB < 1983 Or (tempRTB = 1983 And tempStartPosi < 64) Then
                    performance(37) = 0
                    performance(38) = 0
                    performance(39) = 0
                    performance(40) = 0
                    performance(41) = 0
                    performance(42) = 0
                    performance(43) = 0
                    performance(44) = 0
                    performance(45) = 0
                    performance(46) = 0
                    performance(47) = 0
                    performance(48) = 0
                    performance(49) = 0
                ElseIf tempRTB < 1987 Or (tempRTB = 1987 And tempStartPosi <= 78) Then
                    performance(41) = 0
                    performance(42) = 0
                    performance(43) = 0
                    performance(44) = 0
                    performance(45) = 0
                    performance(46) = 0
                    performance(47) = 0
                    performance(48) = 0
                    performance(49) = 0
                ElseIf tempRTB < 1990 Or (tempRTB = 1990 And tempStartPosi <= 7) Then
                    performance(43) = 0
                    performance(44) = 0
                    performance(45) = 0
                    performance(46) = 0
                    performance(47) = 0
                    performance(48) = 0
                    performance(49) = 0
                ElseIf tempRTB < 1996 Or (tempRTB = 1996 And tempStartPosi <= 45) Then
                    performance(46) = 0
                    performance(47) = 0
                    performance(48) = 0
                    performance(49) = 0
                ElseIf tempRTB < 2002 Or (tempRTB = 2002 And tempStartPosi <= 52) Then  'There were 47, 2002.8.31
                    performance(48) = 0
                    performance(49) = 0
                End If
            Next tempStartPosi
            lastact = ""
            For b = 0 To 49
                lastact = lastact & Format(performance(b), "00") & ", "
                If b Mod 10 = 0 Then lastact = lastact & vbCrLf
            Next b
            ' After the ascending sort, performance(50) holds the largest value in the array,
            ' which is the longest current absence among all numbers.
            Array.Sort(performance)
            endPosi = RTB.Find("期)", startPosi, RichTextBoxFinds.MatchCase)
            startPosi = endPosi
            ' Unlike passResultColor, both branches step 5 characters, measured from the point 4
            ' characters past the previous number.
            For count = 1 To 7
                If count > 1 And count <= 7 Then
                    startPosi = startPosi + 5
                    RTB.SelectionStart = startPosi
                Else
                    startPosi = startPosi + 5
                    RTB.SelectionStart = startPosi
                End If
                RTB.SelectionLength = 2
                Select Case CShort(RTB.SelectedText)
                    Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                        RTB.SelectionColor = System.Drawing.Color.Red
                    Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                        RTB.SelectionColor = System.Drawing.Color.Blue
                    Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                        RTB.SelectionColor = System.Drawing.Color.Green
                End Select
                ' The count after each number runs from 4 characters past it up to the next 期)
                ' marker. For example, a number at 105 gives a count read from 109 to a marker at
                ' 111, two characters. A count of zero or less turns orange, and one equal to
                ' performance(50) turns chartreuse. CShort throws if that span is empty or not
                ' numeric.
                startPosi = startPosi + 4
                tempEndPosi = RTB.Find("期)", startPosi, RichTextBoxFinds.MatchCase)
                RTB.SelectionStart = startPosi
                RTB.SelectionLength = tempEndPosi - startPosi
                If CShort(RTB.SelectedText) <= 0 Then
                    RTB.SelectionColor = System.Drawing.Color.Orange
                ElseIf CShort(RTB.SelectedText) = performance(50) Then
                    RTB.SelectionColor = System.Drawing.Color.Chartreuse
                End If
            Next count
            ' Moves 4 characters further before the next entry's marker search.
            startPosi = startPosi + 4
            updateStatusBar("填上顏色 計算中: ", i, num, "期")
            i = i + 1
        Loop
        ' Cancelling here unchecks chkPassColor, the same box passResultColor clears, after
        ' putting back the saved plain text.
        If cancelGeneration Then
            RTB.Text = RTF
            chkPassColor.Checked = False
        End If
        tabMark6.Enabled = True
        cmdCancel.Enabled = False
        cmdPause.Enabled = False
        resetStatusBar()
    End Sub
	
	''' <summary>
	''' For each ticket line, colours only those of its six numbers that match one of the txtResult
	''' boxes and leaves the rest in their current colour. Matches against txtResult1–6 and against
	''' txtResult7 receive the same palette.
	''' </summary>
	Private Sub checkResultColor(ByRef RTB As System.Windows.Forms.RichTextBox)
        Dim startPosi As Integer
        Dim count As Long
        Dim endPosi As Integer
        Dim id As Short
        Dim RTF As String
        Dim result As Short
        Dim num As Short

        id = 1
        startPosi = 0

        RTF = RTB.Text
        count = 0

        cancelGeneration = False
        cmdCancel.Enabled = True
        cmdPause.Enabled = True
        tabMark6.Enabled = False
        initStatusBar(True)
        ' When the text starts with the nine-character cancelled notice, the cap on entries is two
        ' lines lower. Substring throws if the text is shorter than nine characters.
        If RTB.Text.Substring(0, 9) = "對獎被取消了..." Then
            num = RTB.Lines.Length - 6
        Else
            num = RTB.Lines.Length - 4
        End If
        id = 1
        startPosi = 0
        ' Each ticket is located by its closing parenthesis. The first number starts 3 characters
        ' after it and the next five follow at steps of 4; for example, a ) at 20 gives numbers at
        ' 23, 27, 31, 35, 39 and 43.
        endPosi = RTB.Find(")", startPosi, RichTextBoxFinds.MatchCase)
        Do While endPosi > -1 And id <= num And Not cancelGeneration
            endPosi = RTB.Find(")", startPosi, RichTextBoxFinds.MatchCase)
            startPosi = endPosi
            count = 1
            Do While count <= 6
                If count = 1 Then
                    startPosi = startPosi + 3
                    RTB.SelectionStart = startPosi
                Else
                    startPosi = startPosi + 4
                    RTB.SelectionStart = startPosi
                End If
                RTB.SelectionLength = 2
                result = CShort(RTB.SelectedText)
                ' Every txtResult box is parsed again for each number checked; OrElse stops at the
                ' first match, so a later box that fails to parse throws only if an earlier one
                ' did not match.
                If result = CShort(txtResult1.Text) OrElse result = CShort(txtResult2.Text) OrElse result = CShort(txtResult3.Text) OrElse result = CShort(txtResult4.Text) OrElse result = CShort(txtResult5.Text) OrElse result = CShort(txtResult6.Text) Then
                    Select Case CShort(RTB.SelectedText)
                        Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                            RTB.SelectionColor = System.Drawing.Color.Red
                        Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                            RTB.SelectionColor = System.Drawing.Color.Blue
                        Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                            RTB.SelectionColor = System.Drawing.Color.Green
                    End Select
                ElseIf result = CShort(txtResult7.Text) Then
                    Select Case CShort(RTB.SelectedText)
                        Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                            RTB.SelectionColor = System.Drawing.Color.Red
                        Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                            RTB.SelectionColor = System.Drawing.Color.Blue
                        Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                            RTB.SelectionColor = System.Drawing.Color.Green
                    End Select
                End If
                count = count + 1
            Loop
            ' Progress is reported in 注 units here rather than 期, one per ticket line.
            updateStatusBar("填上顏色 計算中: ", id, num, "注")
            id = id + 1
        Loop
        ' As with the draw colouring, the text is restored and the option cleared together, so no
        ' colours applied before the cancel remain.
        If cancelGeneration Then
            RTB.Text = RTF
            chkColorWinTickets.Checked = False
        End If
        tabMark6.Enabled = True
        cmdCancel.Enabled = False
        cmdPause.Enabled = False
        resetStatusBar()
    End Sub
    
    ''' <summary>
    ''' When the option becomes checked, selects optInSequence if it is not already selected, and
    ''' otherwise regenerates through genSmartResult. The Checked test ignores the event raised for
    ''' the option being unchecked. Only this handler also requires tabMark6.Enabled, which the
    ''' colouring routines clear while they run.
    ''' </summary>
    Private Sub optStyle1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle1.CheckedChanged
        If optStyle1.Checked Then
            If tabMark6.Enabled Then
                If Not optInSequence.Checked Then
                    optInSequence.Checked = True
                Else
                    genSmartResult()
                End If
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Same as optStyle1_CheckedChanged but without the tabMark6.Enabled test, so it acts even
    ''' while tabMark6 is disabled.
    ''' </summary>
    Private Sub optStyle2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle2.CheckedChanged
        If optStyle2.Checked Then
            If Not optInSequence.Checked Then
                optInSequence.Checked = True
            Else
                genSmartResult()
            End If
        End If
    End Sub
    
    Private Sub optStyle3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle3.CheckedChanged
        If optStyle3.Checked Then
            If Not optInSequence.Checked Then
                optInSequence.Checked = True
            Else
                genSmartResult()
            End If
        End If
    End Sub
    
    Private Sub optStyle4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle4.CheckedChanged
        If optStyle4.Checked Then
            If Not optInSequence.Checked Then
                optInSequence.Checked = True
            Else
                genSmartResult()
            End If
        End If
    End Sub
    
    Private Sub optStyle5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle5.CheckedChanged
        If optStyle5.Checked Then
            If Not optInSequence.Checked Then
                optInSequence.Checked = True
            Else
                genSmartResult()
            End If
        End If
    End Sub
    
    Private Sub optStyle6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle6.CheckedChanged
        If optStyle6.Checked Then
            If Not optInSequence.Checked Then
                optInSequence.Checked = True
            Else
                genSmartResult()
            End If
        End If
    End Sub
    
    Private Sub optStyle7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle7.CheckedChanged
        If optStyle7.Checked Then
            If Not optInSequence.Checked Then
                optInSequence.Checked = True
            Else
                genSmartResult()
            End If
        End If
    End Sub
    
    Private Sub optStyle8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle8.CheckedChanged
        If optStyle8.Checked Then
            If Not optInSequence.Checked Then
                optInSequence.Checked = True
            Else
                genSmartResult()
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' optStyle2 to optStyle9 share this body, so a change to the switching rule has to be made in
    ''' each of them.
    ''' </summary>
    Private Sub optStyle9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optStyle9.CheckedChanged
        If optStyle9.Checked Then
            If Not optInSequence.Checked Then
                optInSequence.Checked = True
            Else
                genSmartResult()
            End If
        End If
    End Sub
    
    
    ''' <summary>
    ''' Each cmdNNNN button passes the number in its own name to printPassResultButtons; adding a
    ''' button means adding another handler like these.
    ''' </summary>
    Private Sub cmd1976_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1976.Click
        printPassResultButtons(1976)
    End Sub
    
    Private Sub cmd1977_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1977.Click
        printPassResultButtons(1977)
    End Sub
    
    Private Sub cmd1978_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1978.Click
        printPassResultButtons(1978)
    End Sub
    
    Private Sub cmd1979_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1979.Click
        printPassResultButtons(1979)
    End Sub
    
    Private Sub cmd1980_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1980.Click
        printPassResultButtons(1980)
    End Sub
    
    Private Sub cmd1981_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1981.Click
        printPassResultButtons(1981)
    End Sub
    
    Private Sub cmd1982_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1982.Click
        printPassResultButtons(1982)
    End Sub
    
    Private Sub cmd1983_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1983.Click
        printPassResultButtons(1983)
    End Sub
    
    Private Sub cmd1984_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1984.Click
        printPassResultButtons(1984)
    End Sub
    
    Private Sub cmd1985_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1985.Click
        printPassResultButtons(1985)
    End Sub
    
    Private Sub cmd1986_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1986.Click
        printPassResultButtons(1986)
    End Sub
    
    Private Sub cmd1987_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1987.Click
        printPassResultButtons(1987)
    End Sub
    
    Private Sub cmd1988_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1988.Click
        printPassResultButtons(1988)
    End Sub
    
    Private Sub cmd1989_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1989.Click
        printPassResultButtons(1989)
    End Sub
    
    Private Sub cmd1990_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1990.Click
        printPassResultButtons(1990)
    End Sub
    
    Private Sub cmd1991_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1991.Click
        printPassResultButtons(1991)
    End Sub
    
    Private Sub cmd1992_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1992.Click
        printPassResultButtons(1992)
    End Sub
    
    Private Sub cmd1993_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1993.Click
        printPassResultButtons(1993)
    End Sub
    
    Private Sub cmd1994_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1994.Click
        printPassResultButtons(1994)
    End Sub
    
    Private Sub cmd1995_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1995.Click
        printPassResultButtons(1995)
    End Sub
    
    Private Sub cmd1996_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1996.Click
        printPassResultButtons(1996)
    End Sub
    
    Private Sub cmd1997_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1997.Click
        printPassResultButtons(1997)
    End Sub
    
    Private Sub cmd1998_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1998.Click
        printPassResultButtons(1998)
    End Sub
    
    Private Sub cmd1999_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd1999.Click
        printPassResultButtons(1999)
    End Sub
    
    Private Sub cmd2000_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd2000.Click
        printPassResultButtons(2000)
    End Sub
    
    Private Sub cmd2001_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd2001.Click
        printPassResultButtons(2001)
    End Sub
    
    Private Sub cmd2002_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd2002.Click
        printPassResultButtons(2002)
    End Sub
    
    Private Sub cmd2003_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd2003.Click
        printPassResultButtons(2003)
    End Sub
    
    Private Sub cmd2004_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd2004.Click
        printPassResultButtons(2004)
    End Sub
    
    Private Sub cmd2005_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd2005.Click
        printPassResultButtons(2005)
    End Sub
    
    Private Sub cmd2006_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd2006.Click
        printPassResultButtons(2006)
    End Sub
    
    ''' <summary>
    ''' From here on the handlers name their parameters sender and e, with unchanged behaviour.
    ''' </summary>
    Private Sub cmd2007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2007.Click
        printPassResultButtons(2007)
    End Sub
    
    Private Sub cmd2008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2008.Click
        printPassResultButtons(2008)
    End Sub
    
    Private Sub cmd2009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2009.Click
        printPassResultButtons(2009)
    End Sub
    
    Private Sub cmd2010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2010.Click
        printPassResultButtons(2010)
    End Sub
    
    Private Sub cmd2011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2011.Click
        printPassResultButtons(2011)
    End Sub
    
    Private Sub cmd2012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2012.Click
        printPassResultButtons(2012)
    End Sub
    
    Private Sub cmd2013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2013.Click
        printPassResultButtons(2013)
    End Sub
    
    Private Sub cmd2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2014.Click
        printPassResultButtons(2014)
    End Sub
    
    Private Sub cmd2015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2015.Click
        printPassResultButtons(2015)
    End Sub
    
    Private Sub cmd2016_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2016.Click
        printPassResultButtons(2016)
    End Sub
    
    Private Sub cmd2017_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2017.Click
        printPassResultButtons(2017)
    End Sub
    
    Private Sub cmd2018_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2018.Click
        printPassResultButtons(2018)
    End Sub
    
    Private Sub cmd2019_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2019.Click
        printPassResultButtons(2019)
    End Sub
    
    Private Sub cmd2020_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2020.Click
        printPassResultButtons(2020)
    End Sub
    Private Sub cmd2021_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2021.Click
        printPassResultButtons(2021)
    End Sub
    Private Sub cmd2022_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2022.Click
        printPassResultButtons(2022)
    End Sub
    Private Sub cmd2023_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2023.Click
        printPassResultButtons(2023)
    End Sub
    Private Sub cmd2024_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2024.Click
        printPassResultButtons(2024)
    End Sub
    Private Sub cmd2025_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2025.Click
        printPassResultButtons(2025)
    End Sub
    Private Sub cmd2026_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2026.Click
        printPassResultButtons(2026)
    End Sub
    Private Sub cmd2027_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2027.Click
        printPassResultButtons(2027)
    End Sub
    Private Sub cmd2028_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2028.Click
        printPassResultButtons(2028)
    End Sub
    Private Sub cmd2029_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2029.Click
        printPassResultButtons(2029)
    End Sub
    Private Sub cmd2030_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2030.Click
        printPassResultButtons(2030)
    End Sub
    Private Sub cmd2031_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2031.Click
        printPassResultButtons(2031)
    End Sub
    Private Sub cmd2032_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2032.Click
        printPassResultButtons(2032)
    End Sub
    Private Sub cmd2033_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2033.Click
        printPassResultButtons(2033)
    End Sub
    Private Sub cmd2034_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2034.Click
        printPassResultButtons(2034)
    End Sub
    Private Sub cmd2035_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2035.Click
        printPassResultButtons(2035)
    End Sub
    Private Sub cmd2036_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2036.Click
        printPassResultButtons(2036)
    End Sub
    Private Sub cmd2037_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2037.Click
        printPassResultButtons(2037)
    End Sub
    Private Sub cmd2038_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2038.Click
        printPassResultButtons(2038)
    End Sub
    Private Sub cmd2039_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2039.Click
        printPassResultButtons(2039)
    End Sub
    ''' <summary>
    ''' Last year button; a value past 2040 needs a new control declared WithEvents and a matching
    ''' handler.
    ''' </summary>
    Private Sub cmd2040_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd2040.Click
        printPassResultButtons(2040)
    End Sub
End Class
