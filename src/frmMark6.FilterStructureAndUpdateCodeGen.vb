' Declares a record of filter settings for the form and a routine that turns a slice of the
' Update.dat draw file into Visual Basic assignment statements, which it shows in the result box.
' genUpdate reads the file three times through file number 1. Each pass keeps only lines whose
' year and three-digit draw number match the fixed values set in the routine. Each pass prepends
' its text to one result string, so the output lists the third pass first, then the second, then
' the first. Within each pass, records appear in reverse file order.
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Math
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region "Structures"
    ''' <summary>
    ''' Holds all filter settings as a single value. Most settings are strings; several also carry
    ''' Short Min/Max bounds or a Short draw count, and seven Booleans hold side number flags 0
    ''' through 6. Because it is a Structure, it is copied on assignment and when passed ByVal, so a
    ''' change made through a copy does not reach the original.
    ''' </summary>
    Structure filter_Structure
        Dim filterSuccessiveValue As String
        Dim filterColorValue As String
        Dim filterColorRedValue As String
        Dim filterColorGreenValue As String
        Dim filterColorBlueValue As String
        Dim filterEvenOddValue As String
        Dim filterMultipleValue As String
        Dim filterEvenOddCountValue As String
        Dim filterPrimeCountValue As String
        Dim filterLastDigitValue As String
        Dim filterLastDigitCountValue As String
        Dim filterSecondDigitCountValue As String
        Dim filterSecondDigitValue As String
        Dim filterRepeatLastValue As String
        Dim filterRepeatAllRecordValue As String
        Dim filterSumValue As String
        ''' <summary>
        ''' Min and Max are Short, so CShort raises OverflowException for any value outside -32768
        ''' to 32767.
        ''' </summary>
        Dim filterSumMinValue As Short
        Dim filterSumMaxValue As Short
        Dim filterHeadTailValue As String
        Dim filterHeadTailMinValue As Short
        Dim filterHeadTailMaxValue As Short
        Dim filter2PartSumDiffValue As String
        Dim filter2PartSumDiffMinValue As Short
        Dim filter2PartSumDiffMaxValue As Short
        Dim filterLargeSmallValue As String
        Dim filterDiffLastDigitCountValue As String
        Dim filterDiffSecondDigitCountValue As String
        Dim filterSuccessiveColorValue As String
        Dim filterSuccessiveTwoValue As String
        Dim filterSuccessiveThreeValue As String
        Dim filterSuccessiveTwoThreeValue As String
        Dim filterSeparateValue As String
        Dim filterSeparateMinValue As Short
        Dim filterSeparateMaxValue As Short
        Dim filterDistributionValue As String
        Dim filterDistributionMeanValue As Short
        Dim filterSumEvenOddValue As String
        Dim filterSeparateMostValue As String
        Dim filterRepeatHeadTailValue As String
        Dim filterRepeatHeadTailDrawValue As Short
        Dim filterRepeat2PartSumDiffValue As String
        Dim filterRepeat2PartSumDiffDrawValue As Short
        Dim filterRepeatSumValue As String
        Dim filterRepeatSumDrawValue As Short
        Dim filterThreePartDiffSumValue As String
        Dim filterThreePartDiffSumMinValue As Short
        Dim filterThreePartDiffSumMaxValue As Short
        Dim filterRepeatThreePartDiffSumValue As String
        Dim filterRepeatThreePartDiffSumDrawValue As Short
        Dim filterTeam12CountValue As String
        Dim filterRepeatSumLastDigitValue As String
        Dim filterRepeatSumLastDigitDrawValue As Short
        Dim filterNextDrawMonthValue As String
        Dim filterNextDrawDayValue As String
        Dim filterNextDrawDateValue As String
        ''' <summary>
        ''' There is one flag for each count from 0 to 6, and nothing here stops several of them
        ''' from being True at the same time.
        ''' </summary>
        Dim filterSideNumberCount0 As Boolean
        Dim filterSideNumberCount1 As Boolean
        Dim filterSideNumberCount2 As Boolean
        Dim filterSideNumberCount3 As Boolean
        Dim filterSideNumberCount4 As Boolean
        Dim filterSideNumberCount5 As Boolean
        Dim filterSideNumberCount6 As Boolean
        Dim filterRepeatSpecialValue As String
        Dim filterRepeatSpecialDrawValue As Short
    End Structure
#End Region

    ''' <summary>
    ''' Builds generated source text from the matching records and displays it. The year and the
    ''' inclusive draw range are fixed in the body, so changing which records are emitted means
    ''' editing them here.
    ''' </summary>
    Private Sub genUpdate()
        Dim filePath As String
        Dim strLine As String
        Dim result As String = ""
        Dim year As Short
        Dim ptr1 As Short
        Dim ptr2 As Short
        Dim startPTR As Short
        Dim endPTR As Short
        Dim successiveStr As String
        Dim totalCount As Short
        totalCount = 1
        ' read the records of the given draw range from update.dat and generate code
        filePath = programPath & "Update.dat"
        ' Both bounds are inclusive and compared as numbers. A line whose characters 5 to 7 are
        ' "120" passes, while "114" or "127" does not.
        year = 2025
        startPTR = 115
        endPTR = 126
        ' The status bar is set up before any reading. An exception from a bad line leaves the
        ' method before resetStatusBar at the end runs.
        Me.initStatusBar(True)
        If File.Exists(filePath) Then
            ' File number 1 is shared by all three passes, so each pass must close it before the
            ' next opens it. The close is reached also when the loop ends with an exception.
            FileOpen(1, filePath, OpenMode.Input)
            Try
                While Not EOF(1)
                    strLine = LineInput(1)
                    ' And evaluates all three conversions on every line. A line shorter than eight
                    ' characters, or one with non-digits in the year or draw field, raises an
                    ' exception that leaves genUpdate once Finally has closed the file, and
                    ' nothing is shown.
                    If CShort(strLine.Substring(0, 4)) = year And CShort(strLine.Substring(5, 3)) >= startPTR And CShort(strLine.Substring(5, 3)) <= endPTR Then
                        ' Emits a comment line holding the draw number, then seven assignments.
                        ' Their values are the two-character fields at offsets 9, 12 and so on up
                        ' to 27, so a matching record needs at least 29 characters. For draw "120"
                        ' with first field "06", the generated line reads inputArray(120, 1) = 06,
                        ' unquoted.
                        successiveStr = "'" & strLine.Substring(5, 3) + ")" + vbCrLf
                        successiveStr = successiveStr & "inputArray(" & strLine.Substring(5, 3) & ", 1) = " & strLine.Substring(9, 2) + vbCrLf
                        successiveStr = successiveStr & "inputArray(" & strLine.Substring(5, 3) & ", 2) = " & strLine.Substring(12, 2) + vbCrLf
                        successiveStr = successiveStr & "inputArray(" & strLine.Substring(5, 3) & ", 3) = " & strLine.Substring(15, 2) + vbCrLf
                        successiveStr = successiveStr & "inputArray(" & strLine.Substring(5, 3) & ", 4) = " & strLine.Substring(18, 2) + vbCrLf
                        successiveStr = successiveStr & "inputArray(" & strLine.Substring(5, 3) & ", 5) = " & strLine.Substring(21, 2) + vbCrLf
                        successiveStr = successiveStr & "inputArray(" & strLine.Substring(5, 3) & ", 6) = " & strLine.Substring(24, 2) + vbCrLf
                        successiveStr = successiveStr & "inputArray(" & strLine.Substring(5, 3) & ", 7) = " & strLine.Substring(27, 2) + vbCrLf
                        ' Prepending places later file lines ahead of earlier ones, which is why
                        ' the blocks come out in reverse file order.
                        result = successiveStr + result
                    End If
                End While
            Finally
                FileClose(1)
            End Try
        End If
        ' This second pass reopens the file from the start. It writes one line per record: a
        ' quoted five-character string taken from offset 30, so matching records need at least 35
        ' characters.
        If File.Exists(filePath) Then
            FileOpen(1, filePath, OpenMode.Input)
            Try
                While Not EOF(1)
                    strLine = LineInput(1)
                    If CShort(strLine.Substring(0, 4)) = year And CShort(strLine.Substring(5, 3)) >= startPTR And CShort(strLine.Substring(5, 3)) <= endPTR Then
                        successiveStr = "inputArray(" & strLine.Substring(5, 3) & ") = " & Chr(34) & strLine.Substring(30, 5) & Chr(34) + vbCrLf
                        result = successiveStr + result
                    End If
                End While
            Finally
                FileClose(1)
            End Try
        End If
        If File.Exists(filePath) Then
            FileOpen(1, filePath, OpenMode.Input)
            Try
                While Not EOF(1)
                    strLine = LineInput(1)
                    ' AndAlso makes IndexOf run only after the year and range test passes. Records
                    ' without any "$" are skipped rather than parsed, but And still forces all
                    ' three conversions first.
                    If CShort(strLine.Substring(0, 4)) = year And CShort(strLine.Substring(5, 3)) >= startPTR And CShort(strLine.Substring(5, 3)) <= endPTR AndAlso strLine.IndexOf("$") > -1 Then
                        successiveStr = "'" & strLine.Substring(5, 3) & ")" + vbCrLf
                        ' seperate the record to different part
                        ' [$05:03:2007-001$|06-25-04-30-20-29-$|18-07-08-23-38-35-$|04-04-06-12-10-07-$|01-01-04-02-07-05-$|14-|]
                        ' set ptr1
                        ptr1 = InStr(1, strLine, "$") + 1
                        ' ptr1 and ptr2 are 1-based Mid positions that bracket a field. The field
                        ' runs from just after one delimiter to just before the next, so its
                        ' length is ptr2 - ptr1 + 1.
                        ptr2 = InStr(ptr1, strLine, "$") - 1
                        ' Index 0 is the text between the first and second "$".
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 0) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf

                        ' Searching from ptr2, the last character of the previous field, lands on
                        ' the delimiter that ended it. Fields then alternate: an odd index runs
                        ' from after a "$" to the first "-", and an even index runs from that "-"
                        ' to the next "$". For the group "$|06-25-04-30-20-29-$", index 1 becomes
                        ' "|06" and index 2 becomes "25-04-30-20-29-".
                        ptr1 = InStr(ptr2, strLine, "$") + 1
                        ptr2 = InStr(ptr1, strLine, "-") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 1) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf
                        ptr1 = InStr(ptr2, strLine, "-") + 1
                        ptr2 = InStr(ptr1, strLine, "$") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 2) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf

                        ptr1 = InStr(ptr2, strLine, "$") + 1
                        ptr2 = InStr(ptr1, strLine, "-") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 3) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf
                        ptr1 = InStr(ptr2, strLine, "-") + 1
                        ptr2 = InStr(ptr1, strLine, "$") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 4) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf

                        ptr1 = InStr(ptr2, strLine, "$") + 1
                        ptr2 = InStr(ptr1, strLine, "-") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 5) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf
                        ptr1 = InStr(ptr2, strLine, "-") + 1
                        ptr2 = InStr(ptr1, strLine, "$") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 6) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf

                        ptr1 = InStr(ptr2, strLine, "$") + 1
                        ptr2 = InStr(ptr1, strLine, "-") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 7) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf
                        ptr1 = InStr(ptr2, strLine, "-") + 1
                        ptr2 = InStr(ptr1, strLine, "$") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 8) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf

                        ptr1 = InStr(ptr2, strLine, "$") + 1
                        ptr2 = InStr(ptr1, strLine, "-") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 9) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf
                        ptr1 = InStr(ptr2, strLine, "-") + 1
                        ptr2 = InStr(ptr1, strLine, "$") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 10) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf

                        ptr1 = InStr(ptr2, strLine, "$") + 1
                        ptr2 = InStr(ptr1, strLine, "-") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 11) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf
                        ptr1 = InStr(ptr2, strLine, "-") + 1
                        ptr2 = InStr(ptr1, strLine, "$") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 12) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf

                        ' The parse walks seven odd/even pairs and needs eight "$" characters in
                        ' total. If one is absent, InStr returns 0, ptr2 becomes -1 and Mid
                        ' receives a negative length, which raises ArgumentException.
                        ptr1 = InStr(ptr2, strLine, "$") + 1
                        ptr2 = InStr(ptr1, strLine, "-") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 13) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf
                        ptr1 = InStr(ptr2, strLine, "-") + 1
                        ' Index 14 ends at the first "|" after its "-" rather than at a "$", so
                        ' the line must carry a "|" there.
                        ptr2 = InStr(ptr1, strLine, "|") - 1
                        successiveStr = successiveStr + "inputArray(" & strLine.Substring(5, 3) & ", 14) = " & Chr(34) & Mid(strLine, ptr1, ptr2 - ptr1 + 1) & Chr(34) + vbCrLf
                        ' Blocks from this pass end up ahead of the output of both earlier passes
                        ' in the final text.
                        result = successiveStr + result
                    End If
                End While
            Finally
                FileClose(1)
            End Try
        End If
        ' Shows the accumulated text in blue in rtbResult through rtbText. If Update.dat is
        ' missing or no line matches, none of the three passes adds anything to result before it
        ' is shown.
        Me.rtbText(Me.rtbResult, result, Color.Blue)
        Me.resetStatusBar()
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if attached with AddHandler, and its
    ''' body does nothing.
    ''' </summary>
    Private Sub lblProgress_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
