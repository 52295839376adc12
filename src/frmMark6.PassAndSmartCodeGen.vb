' Handles a checkbox that redraws the current generated-result page and recolours it, and an
' option button that runs compProfessor17 once. Two routines read a fixed text file of draw
' records, turn each record into Visual Basic assignment statements and show them in rtbResult.
' genPass splits each record on "$", "-" and "|" delimiters into fifteen quoted strings, while
' genSmartCode cuts seven two-character numbers from fixed columns. Both bracket their work with
' initStatusBar and resetStatusBar, and both read through file number 1.
Imports System.IO

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

    Private Sub chkShowOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowOther.CheckedChanged
        ' CByte throws if the label text is not a whole number from 0 to 255; below 6 nothing is
        ' redrawn or recoloured.
        If CByte(lblTotalBalls.Text) >= 6 Then
            rtbResult.Text = displayResultGen(currentResultGenPage, True)
            colorText(rtbResult, "計算被取消了...", System.Drawing.Color.Red)

            ' 2002.9 add color again
            If chkSmartColor.Checked Then
                ' The start offset passed to smartResultColor depends on how the text begins. The
                ' heading alone gives 11, and the cancel message with the heading two characters
                ' after it gives 13. The cancel message without the heading gives 12, and anything
                ' else gives 10. Substring throws if the text is shorter than the length being
                ' checked.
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
            ' 2002.9 add color again
        End If
    End Sub
    ''' <summary>
    ''' Reads the file line by line, and only lines containing "$" count as records. Each record
    ''' yields a comment line and fifteen inputArray assignments, keyed by the three characters at
    ''' index 5.
    ''' </summary>
    Private Sub genPass()
        Dim curLine, tmpLine, tmpStr As String
        Dim x, y As Short
        Dim startPos As Short

        tmpStr = ""
        x = 1
        tmpLine = "d:\download\2006R.txt"

        initStatusBar(True)

        If (File.Exists(tmpLine)) Then
            FileOpen(1, tmpLine, OpenMode.Input)
            While Not EOF(1)
                curLine = LineInput(1)

                If curLine.IndexOf("$") > -1 Then
                    tmpLine = "'" & curLine.Substring(5, 3) & ")" & vbCrLf
                    ' A message box appears for each record, so the loop pauses on every one until
                    ' it is dismissed.
                    MsgBox(curLine.Substring(5, 3) & "期")
                    '1
                    startPos = InStr(1, curLine, "$") + 1
                    ' Field delimiters alternate between "$" and "-". y ends as the position just
                    ' before the closing delimiter, so the next InStr(y, ...) finds that same
                    ' delimiter. For example, in "AAAAA001$12$34-56$" the first "$" is at 9, so
                    ' startPos is 10; the second is at 12, so y is 11 and Mid(10, 2) gives "12". A
                    ' missing delimiter makes InStr return 0 and the Mid length negative, which
                    ' throws.
                    y = InStr(startPos, curLine, "$") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 0) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '2
                    startPos = InStr(y, curLine, "$") + 1
                    y = InStr(startPos, curLine, "-") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 1) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '3
                    startPos = InStr(y, curLine, "-") + 1
                    y = InStr(startPos, curLine, "$") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 2) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '4
                    startPos = InStr(y, curLine, "$") + 1
                    y = InStr(startPos, curLine, "-") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 3) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '5
                    startPos = InStr(y, curLine, "-") + 1
                    y = InStr(startPos, curLine, "$") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 4) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '6
                    startPos = InStr(y, curLine, "$") + 1
                    y = InStr(startPos, curLine, "-") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 5) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '7
                    startPos = InStr(y, curLine, "-") + 1
                    y = InStr(startPos, curLine, "$") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 6) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '8
                    startPos = InStr(y, curLine, "$") + 1
                    y = InStr(startPos, curLine, "-") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 7) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '9
                    startPos = InStr(y, curLine, "-") + 1
                    y = InStr(startPos, curLine, "$") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 8) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '10
                    startPos = InStr(y, curLine, "$") + 1
                    y = InStr(startPos, curLine, "-") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 9) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '11
                    startPos = InStr(y, curLine, "-") + 1
                    y = InStr(startPos, curLine, "$") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 10) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '12
                    startPos = InStr(y, curLine, "$") + 1
                    y = InStr(startPos, curLine, "-") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 11) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '13
                    startPos = InStr(y, curLine, "-") + 1
                    y = InStr(startPos, curLine, "$") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 12) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '14
                    startPos = InStr(y, curLine, "$") + 1
                    y = InStr(startPos, curLine, "-") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 13) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    '15
                    startPos = InStr(y, curLine, "-") + 1
                    ' The fifteenth field ends at "|" instead of another "$".
                    y = InStr(startPos, curLine, "|") - 1
                    tmpLine = tmpLine & "inputArray(" & curLine.Substring(5, 3) & ", 14) = """ & Mid(curLine, startPos, y - startPos + 1) & """" & vbCrLf
                    ' Prepending puts the last record in the file first in the output.
                    tmpStr = tmpLine & tmpStr
                End If
            End While
            FileClose(1)
        End If

        ' If the file is missing, tmpStr is still empty and an empty result is written.
        rtbText(rtbResult, tmpStr, Color.Blue)
        resetStatusBar()
    End Sub
    ''' <summary>
    ''' Collects at most 132 records, taking only lines that begin with the fixed four-character
    ''' prefix, numbered from 1 in file order.
    ''' </summary>
    Private Sub genSmartCode()
        Dim fileName As String
        Dim curLine, tmpLine, tmpStr As String
        Dim x, y As Short

        tmpLine = ""
        tmpStr = ""
        x = 1
        y = 1
        fileName = "d:\download\2006R.txt"

        initStatusBar(True)

        If (File.Exists(fileName)) Then
            FileOpen(1, fileName, OpenMode.Input)
            ' x counts matched records, so the loop stops after the 132nd match even if lines
            ' remain.
            While Not EOF(1) And x <= 132
                curLine = LineInput(1)
                ' Lines shorter than four characters do not match.
                If curLine.StartsWith("2006", StringComparison.Ordinal) Then
                    tmpLine = "'" & CStr(x) & ")" & vbCrLf
                    ' Values come from fixed columns three characters apart, starting at index 9,
                    ' and are inserted unquoted. A matching line shorter than 29 characters
                    ' throws.
                    tmpLine = tmpLine & "InputArray(" & CStr(x) & ", 1) = " & curLine.Substring(9, 2) & vbCrLf
                    tmpLine = tmpLine & "InputArray(" & CStr(x) & ", 2) = " & curLine.Substring(12, 2) & vbCrLf
                    tmpLine = tmpLine & "InputArray(" & CStr(x) & ", 3) = " & curLine.Substring(15, 2) & vbCrLf
                    tmpLine = tmpLine & "InputArray(" & CStr(x) & ", 4) = " & curLine.Substring(18, 2) & vbCrLf
                    tmpLine = tmpLine & "InputArray(" & CStr(x) & ", 5) = " & curLine.Substring(21, 2) & vbCrLf
                    tmpLine = tmpLine & "InputArray(" & CStr(x) & ", 6) = " & curLine.Substring(24, 2) & vbCrLf
                    tmpLine = tmpLine & "InputArray(" & CStr(x) & ", 7) = " & curLine.Substring(27, 2) & vbCrLf
                    x = x + 1
                    ' Appending keeps the records in file order, unlike genPass.
                    tmpStr = tmpStr & tmpLine
                End If
            End While
            FileClose(1)
        End If

        'display
        '1-156
        For x = 1 To 156
        Next
        '9-138
        For x = 9 To 138
        Next
        For x = 1 To 49
        Next
        tmpStr = tmpStr + vbCrLf
        'pool data
        For x = 1 To 49
        Next
        tmpStr = tmpStr + vbCrLf
        For x = 1 To 49
        Next
        For x = 9 To 138
        Next

        rtbText(rtbResult, tmpStr, Color.Blue)
        resetStatusBar()
    End Sub
    Private Sub optProfessor17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optProfessor17.CheckedChanged
        ' Unchecking right after the run makes the option act as a one-shot button. The second
        ' CheckedChanged event this raises finds Checked False and does nothing.
        If optProfessor17.Checked = True Then
            compProfessor17()
            optProfessor17.Checked = False
        End If

    End Sub

End Class
