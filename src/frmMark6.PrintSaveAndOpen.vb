' Prints, saves and opens the main form's generated ticket list and pass results, and animates the
' form's buttons while the pointer hovers over them. Printing copies the result text into the
' form-level field tempString, and each PrintPage call draws what fits on one page and trims that
' part off until nothing is left. saveResult writes the header held in titleResultGen plus the
' rows of ResultGenArray as plain text, and cmdOpen_Click reads that layout back line by line to
' rebuild the header, the selected balls, ResultGenArray and TotalTickets. Each hover handler sets
' animationButtonSelect and animationButtonCount and starts tmrButton, whose ticks cycle one
' button's image through four image list sizes until the pointer leaves.
Imports System.IO
Imports System.Text
Imports System.Drawing.Printing
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

#Region " Declaration "
#End Region

#Region " Print Buttons "
    '========================================================================================================
    '  Print Function - to print generation result
    '========================================================================================================
    Private Sub ThePrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'Use to print File
        Dim PrintPageGraphics As Graphics = e.Graphics
        Dim ThePageSetting As Printing.PageSettings
        Dim thePrintArea As RectangleF
        Dim thePrintSize As SizeF
        Dim aStringFormat As New StringFormat(StringFormatFlags.LineLimit)
        Dim aFont As New Font("Times New Roman", 12, FontStyle.Regular)
        Dim lineCount As Integer, currentLineCount As Integer
        Dim thePaperHeight, thePaperWidth, thePaperwidthNoneMargin, thePaperHeightMargin As Integer
        Dim tmpHeight, tmpWidth, tmpDim, tmpCharFitted As Integer
        Dim tmpChar As String

        ' Page sizes and margins come from the document's default settings rather than from
        ' e.PageSettings, so each page of one job uses the same layout.
        ThePageSetting = PrintDocument1.DefaultPageSettings

        ' The usable height and width are the paper size minus both margins, in the hundredths of
        ' an inch used by PageSettings.
        thePaperHeight = ThePageSetting.PaperSize.Height - ThePageSetting.Margins.Top - ThePageSetting.Margins.Bottom
        thePaperWidth = ThePageSetting.PaperSize.Width - ThePageSetting.Margins.Left - ThePageSetting.Margins.Right
        thePaperwidthNoneMargin = ThePageSetting.Margins.Left
        thePaperHeightMargin = ThePageSetting.Margins.Top
        ThePageSetting = Nothing

        ' PaperSize reports portrait dimensions, so in landscape the usable height and width are
        ' swapped to match the rotated page.
        If PrintDocument1.DefaultPageSettings.Landscape = True Then
            tmpDim = thePaperHeight
            thePaperHeight = thePaperWidth
            thePaperWidth = tmpDim
        End If

        ' The drawing rectangle starts at the left and top margins and spans the usable width and
        ' height.
        thePrintArea = New RectangleF(thePaperwidthNoneMargin, thePaperHeightMargin, thePaperWidth, thePaperHeight)
        ' The measuring area is one font line shorter than the drawing area, so the character
        ' count never includes a line that might be clipped at the bottom.
        thePrintSize = New SizeF(thePaperWidth, thePaperHeight - aFont.GetHeight(PrintPageGraphics))

        ' In this overload the fifth argument receives the number of characters that fit and the
        ' sixth the number of lines, so tmpHeight holds the character count and tmpWidth the line
        ' count.
        PrintPageGraphics.MeasureString(tempString, aFont, thePrintSize, aStringFormat, tmpHeight, tmpWidth)
        ' Only the characters that fit are drawn; with LineLimit set, partial lines are not
        ' counted, so the cut falls on a whole line.
        tmpChar = tempString.Substring(0, tmpHeight)
        PrintPageGraphics.DrawString(tmpChar, aFont, Brushes.Black, thePrintArea, aStringFormat)

        ' If characters remain, the printed part is removed and HasMorePages makes the framework
        ' call this handler again for the next page with the shorter string.
        If tmpHeight < tempString.Length Then
            tempString = tempString.Substring(tmpHeight)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' On the last page the shared text is reloaded from rtbResult, so a later print job
            ' starts from the beginning.
            tempString = rtbResult.Text
        End If
    End Sub

    ''' <summary>
    ''' Every hover handler follows the same pattern: reset the frame counter to 1, choose the
    ''' button by its selector number in tmrButton_Tick, and start the timer.
    ''' </summary>
    Private Sub cmdPrintGen_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrintGen.MouseEnter
        ' Set the button animation counter and selector
        animationButtonCount = 1
        animationButtonSelect = 5
        tmrButton.Enabled = True
    End Sub

    Private Sub cmdPrintGen_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrintGen.MouseLeave
        ' Stopping the timer before setting the image stops a pending tick from replacing the
        ' restored full-size icon.
        tmrButton.Enabled = False
        cmdPrintGen.Image = ImageListButton24.Images(5)
    End Sub

    Private Sub cmdPrintGen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPrintGen.Click
        ' The text is copied into the form-level tempString before the dialog, because PrintPage
        ' consumes that copy page by page.
        tempString = rtbResult.Text

        If PrintDialog1.ShowDialog = DialogResult.OK Then

            ' The printer chosen in the dialog is applied, but page sizes in PrintPage still come
            ' from DefaultPageSettings.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            Try
                ' Print runs the PrintPage handler once per page while HasMorePages is True; any
                ' exception from the job is caught below and shown with its full text.
                PrintDocument1.Print()
            Catch ex As Exception
                MessageBox.Show("列印中出錯 " & ex.ToString)
            End Try
        End If

    End Sub
#End Region

#Region " Save And Open "
    '========================================================================================================
    '  To do the actual saving work
    '========================================================================================================
    Private Sub saveResult(ByRef RTB As RichTextBox, ByVal type As String)
        ' The local tempString hides the form-level field of the same name, so saving does not
        ' disturb text waiting to be printed.
        Dim i As Long
        Dim fileType As String
        Dim tempString As String = ""
        Dim numPage As Long
        ' The caller supplies the filter string, which limits the extensions the dialog offers for
        ' each save button.
        SaveFileDialog1.Filter = type
        SaveFileDialog1.FilterIndex = 0
        SaveFileDialog1.Title = "儲存結果"
        SaveFileDialog1.FileName = ""

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The tabs stay disabled while the file is written, which keeps the user from changing
            ' the results in the middle of a save.
            tabMark6.Enabled = False
            initStatusBar(True)

            numPage = TotalTickets

            ' FileMode.Create empties an existing file right away, before the extension is
            ' checked, so every branch below must close this stream.
            Dim fs As New FileStream(SaveFileDialog1.FileName, FileMode.Create)
            Dim fsw As New StreamWriter(fs, System.Text.Encoding.Default)

            ' The format comes from the last three characters of the chosen name, not from the
            ' filter index. An extension other than mk6, txt, csv or rtf leaves the file empty.
            fileType = SaveFileDialog1.FileName.Substring(SaveFileDialog1.FileName.Length - 3, 3)
            fileType = fileType.ToLower()

            Select Case fileType
                Case "mk6", "txt", "csv"

                    ' The control's Name chooses the content: the generated list is written from
                    ' titleResultGen and ResultGenArray, while the pass result control saves its
                    ' own text.
                    If RTB.Name = "rtbResult" Then
                        ' The header is written first, then the stream is closed and reopened in
                        ' Append mode so the ticket rows follow it in the same file.
                        fsw.Write(titleResultGen)
                        fsw.Close()
                        fs.Close()
                        fs = New FileStream(SaveFileDialog1.FileName, FileMode.Append)
                        fsw = New StreamWriter(fs, System.Text.Encoding.Default)

                        ' Rows are numbered from 1 to TotalTickets, matching the 1-based first
                        ' index of ResultGenArray.
                        For i = 1 To TotalTickets

                            ' Each row is the ticket number, ")", two spaces and six numbers
                            ' padded to two digits; for example, ticket 7 with balls 3 and 12
                            ' first gives "7)  03, 12, ..." followed by CRLF.
                            tempString = tempString + CStr(i) + ")  " + Format(ResultGenArray(i, 1), "00") + ", " + Format(ResultGenArray(i, 2), "00") + ", " + Format(ResultGenArray(i, 3), "00") + ", " + Format(ResultGenArray(i, 4), "00") + ", " + Format(ResultGenArray(i, 5), "00") + ", " + Format(ResultGenArray(i, 6), "00") + vbCrLf
                            ' The status bar shows progress as i out of numPage tickets.
                            updateStatusBar("儲存中: ", i, numPage, "注")

                            If i Mod 1000 Or i = TotalTickets Then
                                If fileType = "csv" Then
                                    ' For csv the separator after the ticket number becomes a
                                    ' comma, so "7)  03" is written as "7),  03" and the number
                                    ' lands in its own column.
                                    tempString = tempString.Replace(") ", "), ")
                                End If
                                ' After writing, the buffer is emptied so the batch is not written
                                ' twice.
                                fsw.Write(tempString)
                                tempString = ""
                            End If

                        Next

                        fsw.Close()
                        fs.Close()

                    ElseIf RTB.Name = "rtbPassResult" Then
                        ' The writer is closed before SaveFile so that the save can open and
                        ' overwrite the same path.
                        fsw.Close()
                        fs.Close()
                        ' The pass result control is saved as plain text, without rich text codes,
                        ' for both mk6 and txt names.
                        Me.rtbPassResult.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)

                    End If

                    resetStatusBar()

                Case "rtf"
                    fsw.Close()
                    fs.Close()
                    ' SaveFile without a stream type writes rich text format, keeping the
                    ' control's formatting.
                    RTB.SaveFile(SaveFileDialog1.FileName)

                Case Else
                    fsw.Close()
                    fs.Close()
                    resetStatusBar()

            End Select
            ' The tabs are enabled again on every branch once the chosen file has been handled.
            Me.tabMark6.Enabled = True
        End If
    End Sub

    Private Sub cmdSave_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 8
        tmrButton.Enabled = True
    End Sub

    Private Sub cmdSave_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.MouseLeave
        tmrButton.Enabled = False
        cmdSave.Image = ImageListButton24.Images(8)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' The generated list can be saved as mk6, csv or txt; only the mk6 layout matches what
        ' cmdOpen_Click reads back.
        saveResult(rtbResult, "Mark 6 File (*.mk6)|*.mk6|Excel File (*.csv)|*.csv|Text File (*.txt)|*.txt")
    End Sub

    Private Sub cmdSavePass_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSavePass.MouseEnter
        animationButtonCount = 1
        ' Selector 15 is the pass save button; its animation frames reuse the image lists' index
        ' 8, shared with the main save button.
        animationButtonSelect = 15
        tmrButton.Enabled = True
    End Sub

    Private Sub cmdSavePass_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSavePass.MouseLeave
        tmrButton.Enabled = False
        cmdSavePass.Image = ImageListButton24.Images(8)
    End Sub

    Private Sub cmdSavePass_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSavePass.Click
        ' The pass results offer txt and rtf, which reach the rtbPassResult plain-text branch and
        ' the rich text branch.
        saveResult(rtbPassResult, "Text File (*.txt)|*.txt|Rich Text Format (*.rtf)|*.rtf")
    End Sub
#End Region

#Region " Net entry "
    '========================================================================================================
    '  URL for Mark Six Net Result
    '========================================================================================================
    Private Sub lnkEmail_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEmail.LinkClicked
        ' Process.Start with a URI opens it in whatever handler the system has registered for that
        ' scheme.
        System.Diagnostics.Process.Start("mailto:author@mail.example")
    End Sub

    Private Sub lnkNewsgroup2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewsgroup2.LinkClicked
        System.Diagnostics.Process.Start("news://newsgroup.com.hk/newsgroup.talk.marksix")
    End Sub

    Private Sub lnkNewsgroup1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewsgroup1.LinkClicked
        System.Diagnostics.Process.Start("http://www.site.example/")
    End Sub

#End Region

#Region " Buttons Part "
    Private Sub cmdExit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.MouseEnter
        ' Set the button animation counter and selector
        animationButtonCount = 1
        animationButtonSelect = 6
        tmrButton.Enabled = True
    End Sub

    Private Sub cmdExit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.MouseLeave
        tmrButton.Enabled = False
        cmdExit.Image = ImageListButton24.Images(6)
    End Sub

    Private Sub cmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' The cancel flag is set before End, which stops the process at once without running the
        ' form's closing events.
        cancelGeneration = True
        End
    End Sub

    Private Sub tmrButton_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrButton.Tick
        ' Manage the button animation

        If animationButtonSelect = 1 Then
            ' Each selector branch maps counter values 1 to 4 to the 24, 22, 20 and 18 image
            ' lists, so the icon shrinks one step per tick.
            Select Case animationButtonCount
                Case 1
                    btnLast20Draws.Image = ImageListButton24.Images(1)
                Case 2
                    btnLast20Draws.Image = ImageListButton22.Images(1)
                Case 3
                    btnLast20Draws.Image = ImageListButton20.Images(1)
                Case 4
                    btnLast20Draws.Image = ImageListButton18.Images(1)
            End Select
        ElseIf animationButtonSelect = 2 Then
            Select Case animationButtonCount
                Case 1
                    cmdOpen.Image = ImageListButton24.Images(2)
                Case 2
                    cmdOpen.Image = ImageListButton22.Images(2)
                Case 3
                    cmdOpen.Image = ImageListButton20.Images(2)
                Case 4
                    cmdOpen.Image = ImageListButton18.Images(2)
            End Select
        ElseIf animationButtonSelect = 3 Then
            Select Case animationButtonCount
                Case 1
                    cmdPause.Image = ImageListButton24.Images(3)
                Case 2
                    cmdPause.Image = ImageListButton22.Images(3)
                Case 3
                    cmdPause.Image = ImageListButton20.Images(3)
                Case 4
                    cmdPause.Image = ImageListButton18.Images(3)
            End Select
        ElseIf animationButtonSelect = 4 Then
            Select Case animationButtonCount
                Case 1
                    cmdCheck.Image = ImageListButton24.Images(4)
                Case 2
                    cmdCheck.Image = ImageListButton22.Images(4)
                Case 3
                    cmdCheck.Image = ImageListButton20.Images(4)
                Case 4
                    cmdCheck.Image = ImageListButton18.Images(4)
            End Select
        ElseIf animationButtonSelect = 5 Then
            Select Case animationButtonCount
                Case 1
                    cmdPrintGen.Image = ImageListButton24.Images(5)
                Case 2
                    cmdPrintGen.Image = ImageListButton22.Images(5)
                Case 3
                    cmdPrintGen.Image = ImageListButton20.Images(5)
                Case 4
                    cmdPrintGen.Image = ImageListButton18.Images(5)
            End Select
        ElseIf animationButtonSelect = 6 Then
            Select Case animationButtonCount
                Case 1
                    cmdExit.Image = ImageListButton24.Images(6)
                Case 2
                    cmdExit.Image = ImageListButton22.Images(6)
                Case 3
                    cmdExit.Image = ImageListButton20.Images(6)
                Case 4
                    cmdExit.Image = ImageListButton18.Images(6)
            End Select
        ElseIf animationButtonSelect = 7 Then
            Select Case animationButtonCount
                Case 1
                    cmdReset.Image = ImageListButton24.Images(7)
                Case 2
                    cmdReset.Image = ImageListButton22.Images(7)
                Case 3
                    cmdReset.Image = ImageListButton20.Images(7)
                Case 4
                    cmdReset.Image = ImageListButton18.Images(7)
            End Select
        ElseIf animationButtonSelect = 8 Then
            Select Case animationButtonCount
                Case 1
                    cmdSave.Image = ImageListButton24.Images(8)
                Case 2
                    cmdSave.Image = ImageListButton22.Images(8)
                Case 3
                    cmdSave.Image = ImageListButton20.Images(8)
                Case 4
                    cmdSave.Image = ImageListButton18.Images(8)
            End Select
        ElseIf animationButtonSelect = 9 Then
            Select Case animationButtonCount
                Case 1
                    btnSetting.Image = ImageListButton24.Images(9)
                Case 2
                    btnSetting.Image = ImageListButton22.Images(9)
                Case 3
                    btnSetting.Image = ImageListButton20.Images(9)
                Case 4
                    btnSetting.Image = ImageListButton18.Images(9)
            End Select
        ElseIf animationButtonSelect = 10 Then
            Select Case animationButtonCount
                Case 1
                    cmdCheckPeriod.Image = ImageListButton24.Images(10)
                Case 2
                    cmdCheckPeriod.Image = ImageListButton22.Images(10)
                Case 3
                    cmdCheckPeriod.Image = ImageListButton20.Images(10)
                Case 4
                    cmdCheckPeriod.Image = ImageListButton18.Images(10)
            End Select
        ElseIf animationButtonSelect = 11 Then
            Select Case animationButtonCount
                Case 1
                    cmdCancel.Image = ImageListButton24.Images(11)
                Case 2
                    cmdCancel.Image = ImageListButton22.Images(11)
                Case 3
                    cmdCancel.Image = ImageListButton20.Images(11)
                Case 4
                    cmdCancel.Image = ImageListButton18.Images(11)
            End Select
        ElseIf animationButtonSelect = 12 Then
            Select Case animationButtonCount
                Case 1
                    btnLiveUpdate.Image = ImageListButton24.Images(12)
                Case 2
                    btnLiveUpdate.Image = ImageListButton22.Images(12)
                Case 3
                    btnLiveUpdate.Image = ImageListButton20.Images(12)
                Case 4
                    btnLiveUpdate.Image = ImageListButton18.Images(12)
            End Select
        ElseIf animationButtonSelect = 13 Then
            Select Case animationButtonCount
                Case 1
                    btnTwoInSameDraw.Image = ImageListButton24.Images(13)
                Case 2
                    btnTwoInSameDraw.Image = ImageListButton22.Images(13)
                Case 3
                    btnTwoInSameDraw.Image = ImageListButton20.Images(13)
                Case 4
                    btnTwoInSameDraw.Image = ImageListButton18.Images(13)
            End Select
        ElseIf animationButtonSelect = 14 Then
            Select Case animationButtonCount
                Case 1
                    btnSeperateGraph.Image = ImageListButton24.Images(14)
                Case 2
                    btnSeperateGraph.Image = ImageListButton22.Images(14)
                Case 3
                    btnSeperateGraph.Image = ImageListButton20.Images(14)
                Case 4
                    btnSeperateGraph.Image = ImageListButton18.Images(14)
            End Select
        ElseIf animationButtonSelect = 15 Then
            Select Case animationButtonCount
                Case 1
                    ' This button uses image index 8 instead of its selector number, so it
                    ' animates with the same icon as the main save button.
                    cmdSavePass.Image = ImageListButton24.Images(8)
                Case 2
                    cmdSavePass.Image = ImageListButton22.Images(8)
                Case 3
                    cmdSavePass.Image = ImageListButton20.Images(8)
                Case 4
                    cmdSavePass.Image = ImageListButton18.Images(8)
            End Select
        End If

        ' Set the button animation counter
        If animationButtonCount < 4 Then
            ' The counter runs 1, 2, 3, 4 and then returns to 1, so the shrinking animation
            ' repeats for as long as the timer runs.
            animationButtonCount += 1
        Else
            animationButtonCount = 1
        End If

    End Sub

    Private Sub cmdOpen_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOpen.MouseEnter
        ' Set the button animation counter and selector
        animationButtonCount = 1
        animationButtonSelect = 2
        tmrButton.Enabled = True
    End Sub

    Private Sub cmdOpen_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOpen.MouseLeave
        tmrButton.Enabled = False
        cmdOpen.Image = ImageListButton24.Images(2)
    End Sub

    ''' <summary>
    ''' Reads an mk6 file in the layout written by saveResult: a type line, several header lines,
    ''' the selected numbers, a line with the ticket total, optional extra lines, then one line per
    ''' ticket.
    ''' </summary>
    Private Sub cmdOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOpen.Click

        Dim ticketStyle As String
        Dim i, numPage As Long
        Dim subs, ticketNumTemp As Int16
        Dim ticketNum As Long
        Dim tempString, tempString2 As String
        Dim sorted As Boolean
        Dim backString, typeString As String
        Dim numberOfCostDraw As Int16
        Dim count1, count2 As Int16
        Dim tmpPeriod As String

        backString = ""

        ' The cost-draw page count starts at 1, and one more page is added for each further block
        ' of 1000 tickets.
        numberOfCostDraw = 1

        OpenFileDialog1.Filter = "Mark 6 Files(*.mk6)|*.mk6"
        OpenFileDialog1.FilterIndex = 0
        OpenFileDialog1.Title = "開啟舊檔"

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' OpenFile opens the chosen file for reading; the reader uses the system's default
            ' code page, the same encoding saveResult writes with.
            Dim ts As FileStream = OpenFileDialog1.OpenFile()
            Dim tr As New StreamReader(ts, System.Text.Encoding.Default)
            Dim totalTicketNum As Integer

            ticketStyle = tr.ReadLine

            ' Only these four type lines are accepted; any other first line closes the file and
            ' shows a warning, leaving the current page untouched.
            If ticketStyle = "六合彩聰明組合" Or ticketStyle = "六合彩複式" Or ticketStyle = "六合彩膽拖" Or ticketStyle = "六合彩電腦飛" Then
                tabMark6.Enabled = False
                ' The main page is cleared before the balls are selected again through
                ' autoBallClick.
                ClearMainPage()

                typeString = ticketStyle

                ' Each header line read is also appended to typeString, which becomes
                ' titleResultGen, so a later save writes the same header back.
                backString = tr.ReadLine 'Backup string for System 6 to retrieve Style Number
                typeString = typeString & vbCrLf & backString & vbCrLf

                typeString = typeString & tr.ReadLine & vbCrLf 'Rolling or accumulation

                tempString = tr.ReadLine
                typeString = typeString & tempString & vbCrLf

                ' The count of selected numbers lies between two characters after the colon and
                ' the character before the count word; for "N: 8X" with X as that word, count2 is
                ' 4 and count1 is 5, so Mid returns "8".
                count2 = InStr(1, tempString, ":") + 2
                count1 = InStr(1, tempString, "個")
                totalTicketNum = Mid(tempString, count2, count1 - count2)

                tempString = tr.ReadLine
                sorted = True
                count2 = 1

                For i = 1 To totalTicketNum   'Backup all number to the array
                    ' Numbers are two-digit, zero-padded strings 4 characters apart, so comparing
                    ' each with the next as text gives numeric order and clears sorted on any
                    ' descent.
                    If i < totalTicketNum And Mid(tempString, count2, 2) > Mid(tempString, count2 + 4, 2) Then
                        sorted = False
                    End If
                    tempString2 = Mid(tempString, count2, 2)
                    ' Each number takes 2 digits plus a comma and a space, so the next one starts
                    ' 4 characters later.
                    count2 = count2 + 4 'after trace the string for 3 char, we can get the ticket number

                    If i < totalTicketNum Then
                        typeString = typeString & tempString2 & ", "
                    Else
                        typeString = typeString & tempString2 & vbCrLf
                    End If

                    ' Each stored number re-selects its ball on the form.
                    autoBallClick(CShort(tempString2))
                Next

                typeString = typeString & tr.ReadLine & vbCrLf

                tempString = tr.ReadLine 'Read 總注數:1000(64) to trace ticket number
                typeString = typeString + tempString + vbCrLf

                ' The total is read from two characters after the colon up to three characters
                ' before the "(", so the line must have exactly two characters between the number
                ' and the parenthesis.
                count2 = InStr(1, tempString, ":") + 2 'Started Position
                count1 = InStr(1, tempString, "(") - 2
                ' TotalTickets sets how many ticket lines are read below and how large
                ' ResultGenArray becomes.
                TotalTickets = CDbl(Mid(tempString, count2, count1 - count2))

                ' Only the smart-combination type has an extra title line, and its style is taken
                ' from the first three characters of the second header line.
                If ticketStyle = "六合彩聰明組合" Then

                    typeString = typeString + tr.ReadLine & vbCrLf 'to read title
                    If backString.Substring(0, 3) = "組合1" Then
                        Me.optStyle1.Checked = True
                    ElseIf backString.Substring(0, 3) = "組合2" Then
                        Me.optStyle2.Checked = True
                    ElseIf backString.Substring(0, 3) = "組合3" Then
                        Me.optStyle3.Checked = True
                    ElseIf backString.Substring(0, 3) = "組合4" Then
                        Me.optStyle4.Checked = True
                    ElseIf backString.Substring(0, 3) = "組合5" Then
                        Me.optStyle5.Checked = True
                    ElseIf backString.Substring(0, 3) = "組合6" Then
                        Me.optStyle6.Checked = True
                    ElseIf backString.Substring(0, 3) = "組合7" Then
                        Me.optStyle7.Checked = True
                    ElseIf backString.Substring(0, 3) = "組合8" Then
                        Me.optStyle8.Checked = True
                    ElseIf backString.Substring(0, 3) = "組合9" Then
                        Me.optStyle9.Checked = True
                    End If

                    optRandom.Enabled = True
                    optInSequence.Enabled = True
                    ' The in-sequence option follows whether the saved numbers were in ascending
                    ' order.
                    If sorted Then
                        optInSequence.Checked = True
                    Else
                        optInSequence.Checked = False
                    End If
                ElseIf ticketStyle = "六合彩複式" Then
                    Me.optStyle1.Checked = False
                ElseIf ticketStyle = "六合彩膽拖" Then
                    Me.optStyle1.Checked = False
                ElseIf ticketStyle = "六合彩電腦飛" Then
                    ' For the computer-pick type the ordering options are disabled and cleared.
                    optRandom.Enabled = False
                    optInSequence.Enabled = False
                    optInSequence.Checked = False
                    Me.optStyle1.Checked = False

                End If

                ' Two further header lines are kept in typeString before the ticket rows begin.
                typeString = typeString & tr.ReadLine & vbCrLf
                typeString = typeString & tr.ReadLine & vbCrLf

                If TotalTickets > 0 Then
                    initStatusBar(True)
                    numPage = TotalTickets
                    ' The array is rebuilt to fit the file, with row 0 and column 0 unused and
                    ' rows 1 to TotalTickets filled.
                    ReDim ResultGenArray(TotalTickets + 1, 7)
                    For i = 1 To TotalTickets
                        tempString = tr.ReadLine
                        ' In a row such as "7)  03, 12, ..." the first number starts three
                        ' characters after ")", at the third character past it.
                        count2 = InStr(1, tempString, ")") + 3
                        ' The six numbers of each ticket are taken 4 characters apart, in the same
                        ' spacing saveResult writes.
                        For subs = 1 To 6
                            ResultGenArray(i, subs) = Mid(tempString, count2, 2)
                            count2 = count2 + 4 'after trace the string for 3 char, we can get the ticket number
                        Next

                        'Show pagebox at 1k, 2k 3k
                        If i > 1000 And i Mod 1000 = 1 Then
                            ' At tickets 1001, 2001 and so on one more page button is shown, so
                            ' 2500 tickets give three pages.
                            numberOfCostDraw += 1
                            showPageButton(numberOfCostDraw)
                        End If

                        ' The status bar shows loading progress as i out of numPage tickets.
                        updateStatusBar("開啟中: ", i, numPage, "注")
                    Next
                End If

                ' The rebuilt header is stored, so saving after an open writes the same header
                ' this file had.
                titleResultGen = typeString
                ' generationEnd receives the page count so that the form ends up as if these
                ' tickets had just been generated.
                generationEnd(numberOfCostDraw)
                resetStatusBar()
                tr.Close()
                ts.Close()

                ' Saving and printing are enabled only after a file of an accepted type has been
                ' loaded.
                cmdSave.Enabled = True
                cmdPrintGen.Enabled = True

                If ticketStyle = "六合彩複式" Then
                    optFull.Checked = False
                ElseIf ticketStyle = "六合彩膽拖" Then
                    optBanker.Checked = False
                ElseIf ticketStyle = "六合彩電腦飛" Then
                End If

                tabMark6.Enabled = True

            Else
                ' The stream is closed on this path too before the warning, so the file is not
                ' held open.
                tr.Close()
                ts.Close()
                MsgBox(OpenFileDialog1.FileName & " 檔案有問題!", MsgBoxStyle.Exclamation, "提示")
            End If
        End If
    End Sub
#End Region

#Region "Number of Draws"
    '========================================================================================================
    '  Total Number of Draw
    '========================================================================================================
    Public Function totalNumberOfDraws(ByVal choice As String) As Int16
        Dim i, totalDraws As Int16
        totalDraws = 0

        ' Each known range adds a fixed starting count; any other choice starts from 0.
        Select Case choice
            Case "1_36"
                totalDraws = totalDraws + 3469
            Case "37_40"
                totalDraws = totalDraws + 2742
            Case "41_42"
                totalDraws = totalDraws + 2319
            Case "43_45"
                totalDraws = totalDraws + 2086
            Case "46_47"
                totalDraws = totalDraws + 1442
            Case "48_49"
                totalDraws = totalDraws + 779
        End Select

        ' Each year from 2008 to RECENTYEAR is loaded with loadpass, and numberDraw as it stands
        ' afterwards is added when it is positive.
        For i = 2008 To RECENTYEAR
            loadpass(i, ResultPassArray, numberDraw, "SORT")

            If numberDraw > 0 Then
                totalDraws = totalDraws + numberDraw
            End If
        Next

        ' The total is an Int16, so a sum above 32767 raises an overflow exception instead of
        ' returning.
        totalNumberOfDraws = totalDraws
    End Function
#End Region


End Class
