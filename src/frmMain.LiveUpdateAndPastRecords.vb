' Fetches the newest results text from a web server, caches it as Update.dat in programPath, and
' keeps the whole text in lastestRecords. loadPassDate and loadPassPrize fill a caller's array
' from a per-year classRecords table. For years from 2007 on, they then overlay every record in
' lastestRecords whose year matches, so downloaded draws replace or extend the built-in data.
' lastSixDrawResult uses loadPassDate and loadpass for 2009 and 2008 to fill lastDrawArray and
' show the newest draw on the form. lastestRecords must be filled, normally by liveUpdate, before
' the loaders run, or only the built-in tables are used. Each record ends with "|" plus two
' line-break characters; characters 1-4 hold the year and 6-8 the draw number.
Imports Microsoft.Win32
Imports System.IO
Imports System.Net
Imports System.Math

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region


    ''' <summary>
    ''' Returns True only when the download differs from the cache, or no cache exists, and
    ''' updateStyle is "M" or "A". Every other path, including any other updateStyle, keeps VB's
    ''' default of False. "M" reports through message boxes and "A" works silently; both write the
    ''' file the same way.
    ''' </summary>
    Public Function liveUpdate(ByVal updateStyle As String) As Boolean
        Dim errorMsg2 As String = "無法連線到 Update.dat!"
        Dim resultmsg2 As String = "未有新攪珠結果!"
        ' checking have update at each time when startup program
        ' updateStyle="A" : auto update "M" : manual update

        If IsConnectionAvailable("http://www.lottery-results.example/Update.dat", proxyHostValue, proxyPortValue, False) = False Then
            ' With no connection the result is False, but lastestRecords is still reloaded from
            ' the cached Update.dat, so the loaders can work offline from the last download.
            If updateStyle = "M" Then
                MsgBox(errorMsg2, MsgBoxStyle.Critical, "提示")
                liveUpdate = False
            ElseIf updateStyle = "A" Then
                liveUpdate = False
            End If
            If File.Exists(programPath + "Update.dat") = True Then
                FileOpen(1, programPath + "Update.dat", OpenMode.Input)
                ' Reset first because the loop appends; without it, records from an earlier call
                ' would be repeated.
                lastestRecords = ""
                ' Each line gets vbNewLine added back, so a line ending in "|" is followed by
                ' exactly two characters, which the record scanners step over with strfound + 3.
                Do While Not EOF(1) = True
                    ' the file with record information seperate with | symbol
                    ' not process any others symbo|
                    lastestRecords = lastestRecords + LineInput(1) + vbNewLine
                Loop
                FileClose(1)
            End If
        Else

            Dim url1 As String = "http://www.lottery-results.example/Update.dat"
            Dim uri1 As New Uri(url1)
            Dim request1 As HttpWebRequest = Net.WebRequest.Create(uri1)
            request1.Method = "GET"
            ' The proxy is set only when enableProxyValue is exactly lowercase "y"; otherwise the
            ' request keeps the default proxy of WebRequest.
            If enableProxyValue = "y" Then
                request1.Proxy = New System.Net.WebProxy(proxyHostValue, proxyPortValue)
            End If
            Dim response1 = CType(request1.GetResponse(), HttpWebResponse)
            ' Decodes with Encoding.Default, so the text is read in the machine's default
            ' encoding, whatever charset the server declares.
            Dim streamreader As StreamReader = New StreamReader(response1.GetResponseStream(), System.Text.Encoding.Default)
            Dim strtext As String
            strtext = streamreader.ReadToEnd()
            ' lastestRecords takes the whole download before any comparison, so the loaders see
            ' the server data even when liveUpdate then reports no new result.
            lastestRecords = strtext
            response1.Close()
            nextDrawInformation()

            Dim strfound As Integer
            Dim filedata As String
            ' The first "|" ends the newest record. If it is at position 60, Mid(strtext, 1, 60)
            ' is that record including its "|". The cache's first line, read by LineInput up to
            ' the first line break, matches it when the newest record is unchanged.
            strfound = InStr(1, strtext, "|")
            If File.Exists(programPath + "Update.dat") = True Then
                FileOpen(1, programPath + "Update.dat", OpenMode.Input)
                filedata = LineInput(1)
                FileClose(1)
                ' Only the first record is compared; an equal one means no newer draw, so nothing
                ' is written and the form is not refreshed.
                If filedata.Equals(Mid(strtext, 1, strfound)) = True Then
                    If updateStyle = "M" Then
                        MsgBox(resultmsg2, MsgBoxStyle.Information, "網上更新攪珠結果")
                        liveUpdate = False
                    ElseIf updateStyle = "A" Then
                        liveUpdate = False
                    End If
                ElseIf filedata.Equals(Mid(strtext, 1, strfound)) = False Then
                    If updateStyle = "M" Then
                        ' FileMode.Create truncates an existing Update.dat, so the cache becomes
                        ' an exact copy of the downloaded text.
                        Dim pfileStream As FileStream = New FileStream(programPath & "Update.dat", FileMode.Create)
                        Dim psWriter As StreamWriter = New StreamWriter(pfileStream)
                        psWriter.Write(strtext)
                        psWriter.Close()
                        pfileStream.Close()
                        ' Characters 1-4 give the year and 6-8 the draw number. A text starting
                        ' with 2009, one separator character, then 045 reports year 2009, draw
                        ' 045.
                        MsgBox("最新一期是" & Mid(strtext, 1, 4) & "年" & Mid(strtext, 6, 3) & "期!" & vbNewLine & "更新巳完成!", MsgBoxStyle.Information, "網上更新攪珠結果")
                        liveUpdate = True
                    ElseIf updateStyle = "A" Then
                        Dim fileStream As FileStream = New FileStream(programPath & "Update.dat", FileMode.Create)
                        Dim sWriter As StreamWriter = New StreamWriter(fileStream)
                        sWriter.Write(strtext)
                        sWriter.Close()
                        fileStream.Close()
                        liveUpdate = True

                    End If
                    ' Runs after the new file is written, so the form reflects the merged data; it
                    ' is skipped when the first record matches.
                    lastSixDrawResult()
                End If
            Else
                ' No cache yet: for "M" and "A" the download is written and treated as new.
                If updateStyle = "M" Then
                    Dim fileStream As FileStream = New FileStream(programPath & "Update.dat", FileMode.Create)
                    Dim sWriter As StreamWriter = New StreamWriter(fileStream)
                    sWriter.Write(strtext)
                    sWriter.Close()
                    fileStream.Close()
                    MsgBox("最新一期是" & Mid(strtext, 1, 4) & "年" & Mid(strtext, 6, 3) & "期!" & vbNewLine & "更新巳完成!", MsgBoxStyle.Information, "網上更新獎結果")
                    liveUpdate = True
                ElseIf updateStyle = "A" Then
                    Dim fileStream As FileStream = New FileStream(programPath & "Update.dat", FileMode.Create)
                    Dim sWriter As StreamWriter = New StreamWriter(fileStream)
                    sWriter.Write(strtext)
                    sWriter.Close()
                    fileStream.Close()
                    liveUpdate = True

                End If
                ' write into update.dat and record into Main.Form
                lastSixDrawResult()
            End If

        End If

    End Function

    ''' <summary>
    ''' Fills rows 1 to 6 of lastDrawArray with the newest draws, newest first, and shows row 1 in
    ''' grpLastDraw and the seven image boxes. It reads numberDraw, ResultPassArray and
    ''' ResultPassDateArray after the two load calls for each year.
    ''' </summary>
    Public Sub lastSixDrawResult()
        Dim i As Short
        Dim j As Short
        Dim m As Short
        ' n is declared outside the year loop, so the row count carries from 2009 into 2008. If
        ' 2009 has only 2 draws, rows 3-6 come from the last four of 2008.
        Dim n As Short = 1
        ' Only 2009 and 2008 are scanned, newest year first.
        For i = 2009 To 2008 Step -1
            Call loadPassDate(i, ResultPassDateArray)
            Call loadpass(i, ResultPassArray, numberDraw, "SORT")
            If numberDraw > 0 Then   ' only those years have total drawn >0 can continue
                j = numberDraw   ' from the last draw to the first draw
                While n <= 6 And j > 0 ' stop the loop once record reach 6 record
                    ' Columns 1 to 7 are copied; column 0 of ResultPassArray is not read.
                    For m = 1 To 7
                        lastDrawArray(n, m) = ResultPassArray(j, m)
                    Next m
                    ' Set only for row 1, the newest draw of the first year that has any. Month
                    ' and day are characters 1-2 and 4-5 of ResultPassDateArray(numberDraw), and
                    ' Format pads the draw count, so 45 becomes 045.
                    If n = 1 Then
                        grpLastDraw.Text = "最新一期 " & i & "年" & Mid(ResultPassDateArray(numberDraw), 1, 2) & "月" & Mid(ResultPassDateArray(numberDraw), 4, 2) & "日(" & Format(numberDraw, "000") & "期)"
                        ' ImageList indexes start at 0, so number k shows image k - 1; a value
                        ' below 1 or past the list's count raises an exception.
                        Me.imgLastDraw1.Image = ImageListSmall.Images(lastDrawArray(1, 1) - 1)
                        Me.imgLastDraw2.Image = ImageListSmall.Images(lastDrawArray(1, 2) - 1)
                        Me.imgLastDraw3.Image = ImageListSmall.Images(lastDrawArray(1, 3) - 1)
                        Me.imgLastDraw4.Image = ImageListSmall.Images(lastDrawArray(1, 4) - 1)
                        Me.imgLastDraw5.Image = ImageListSmall.Images(lastDrawArray(1, 5) - 1)
                        Me.imgLastDraw6.Image = ImageListSmall.Images(lastDrawArray(1, 6) - 1)
                        Me.imgLastDraw7.Image = ImageListSmall.Images(lastDrawArray(1, 7) - 1)
                        ' make only happen first time
                    End If
                    j -= 1
                    n += 1    ' only process the last 6 draw results
                End While ' by each array
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Fills inputArray with the prize data of year y: first the classRecords table for that year,
    ''' then the matching downloaded records parsed from lastestRecords.
    ''' </summary>
    Public Sub loadPassPrize(ByVal y As Short, ByRef inputArray(,) As String)
        Dim record As New classRecords()
        ' Clearing sets every element to Nothing, so a year without a case, or a table that fills
        ' fewer rows, keeps no values from a previous call.
        Array.Clear(inputArray, 0, inputArray.Length)

        ' Only 1976 to 2012 have tables; any other y leaves the array cleared, though the overlay
        ' below still runs for y of 2007 or later.
        Select Case y
            Case Is = 1976
                record.loadPassPrize1976(inputArray)
            Case Is = 1977
                record.loadPassPrize1977(inputArray)
            Case Is = 1978
                record.loadPassPrize1978(inputArray)
            Case Is = 1979
                record.loadPassPrize1979(inputArray)
            Case Is = 1980
                record.loadPassPrize1980(inputArray)
            Case Is = 1981
                record.loadPassPrize1981(inputArray)
            Case Is = 1982
                record.loadPassPrize1982(inputArray)
            Case Is = 1983
                record.loadPassPrize1983(inputArray)
            Case Is = 1984
                record.loadPassPrize1984(inputArray)
            Case Is = 1985
                record.loadPassPrize1985(inputArray)
            Case Is = 1986
                record.loadPassPrize1986(inputArray)
            Case Is = 1987
                record.loadPassPrize1987(inputArray)
            Case Is = 1988
                record.loadPassPrize1988(inputArray)
            Case Is = 1989
                record.loadPassPrize1989(inputArray)
            Case Is = 1990
                record.loadPassPrize1990(inputArray)
            Case Is = 1991
                record.loadPassPrize1991(inputArray)
            Case Is = 1992
                record.loadPassPrize1992(inputArray)
            Case Is = 1993
                record.loadPassPrize1993(inputArray)
            Case Is = 1994
                record.loadPassPrize1994(inputArray)
            Case Is = 1995
                record.loadPassPrize1995(inputArray)
            Case Is = 1996
                record.loadPassPrize1996(inputArray)
            Case Is = 1997
                record.loadPassPrize1997(inputArray)
            Case Is = 1998
                record.loadPassPrize1998(inputArray)
            Case Is = 1999
                record.loadPassPrize1999(inputArray)
            Case Is = 2000
                record.loadPassPrize2000(inputArray)
            Case Is = 2001
                record.loadPassPrize2001(inputArray)
            Case Is = 2002
                record.loadPassPrize2002(inputArray)
            Case Is = 2003
                record.loadPassPrize2003(inputArray)
            Case Is = 2004
                record.loadPassPrize2004(inputArray)
            Case Is = 2005
                record.loadPassPrize2005(inputArray)
            Case Is = 2006
                record.loadPassPrize2006(inputArray)
            Case Is = 2007
                record.loadPassPrize2007(inputArray)
            Case Is = 2008
                record.loadPassPrize2008(inputArray)
            Case Is = 2009
                record.loadPassPrize2009(inputArray)
            Case Is = 2010
                record.loadPassPrize2010(inputArray)
            Case Is = 2011
                record.loadPassPrize2011(inputArray)
            Case Is = 2012
                record.loadPassPrize2012(inputArray)
        End Select
        ' Downloaded records are merged only for 2007 onward; each matching record overwrites the
        ' row given by its draw number.
        If y >= 2007 Then
            If lastestRecords = "" Then
                ' nothing changed, so not need to update the array
            Else
                ' update the array  with new records update
                Dim result As UInt16
                Dim draw As Short
                ' Positions are held as UInt16, so lastestRecords must stay under 65536 characters
                ' for these assignments to succeed.
                Dim strfound As UInt16
                Dim startPosition As UInt16
                Dim endPosistion As UInt16
                Dim newRecords As String
                Dim newYear As Short
                strfound = InStr(1, lastestRecords, "|")
                startPosition = 1
                ' If lastestRecords has no "|", the body runs once, does nothing and the loop
                ' ends.
                Do
                    If strfound > 0 Then
                        ' The slice includes the closing "|": startPosition 1 and strfound 60 give
                        ' characters 1 to 60.
                        newRecords = Mid(lastestRecords, startPosition, strfound - startPosition + 1)
                        ' Converting the first four characters to Short requires them to be
                        ' numeric; other text raises an InvalidCastException.
                        newYear = Mid(newRecords, 1, 4)
                        If newYear = y Then
                            ' Characters 6-8 become the row index, so "045" gives row 45.
                            draw = Mid(newRecords, 6, 3)
                            endPosistion = 1
                            ' A record needs a "$" and a draw within the first dimension. The
                            ' second dimension is not checked and must reach index 14.
                            If newRecords.IndexOf("$") > -1 AndAlso draw >= 0 AndAlso draw <= inputArray.GetUpperBound(0) Then

                                ' endPosistion moves just past the first "$"; text before it,
                                ' apart from year and draw, is not read here.
                                endPosistion = InStr(endPosistion, newRecords, "$") + 1

                                ' Each field ends one character before the next delimiter, and
                                ' result - endPosistion + 1 is its length. The layout is
                                ' $f0$f1-f2$f3-f4 ... $f13-f14|.
                                result = (InStr(endPosistion, newRecords, "$") - 1)
                                ' If the first "$" is at 40 and the next at 42, endPosistion is
                                ' 41, result is 41 and field 0 is the single character at 41.
                                inputArray(draw, 0) = Mid$(newRecords, endPosistion, result - endPosistion + 1)
                                ' Searching from result, which sits just before the delimiter,
                                ' finds that same delimiter, so endPosistion lands on the
                                ' character after it.
                                endPosistion = InStr(result, newRecords, "$") + 1

                                result = (InStr(endPosistion, newRecords, "-") - 1)
                                inputArray(draw, 1) = Mid$(newRecords, endPosistion, result - endPosistion + 1)

                                endPosistion = InStr(result, newRecords, "-") + 1

                                result = (InStr(endPosistion, newRecords, "$") - 1)
                                inputArray(draw, 2) = Mid$(newRecords, endPosistion, result - endPosistion + 1)
                                endPosistion = InStr(result, newRecords, "$") + 1

                                result = (InStr(endPosistion, newRecords, "-") - 1)
                                inputArray(draw, 3) = Mid$(newRecords, endPosistion, result - endPosistion + 1)

                                endPosistion = InStr(result, newRecords, "-") + 1

                                result = (InStr(endPosistion, newRecords, "$") - 1)
                                inputArray(draw, 4) = Mid$(newRecords, endPosistion, result - endPosistion + 1)
                                endPosistion = InStr(result, newRecords, "$") + 1

                                result = (InStr(endPosistion, newRecords, "-") - 1)
                                inputArray(draw, 5) = Mid$(newRecords, endPosistion, result - endPosistion + 1)

                                endPosistion = InStr(result, newRecords, "-") + 1

                                result = (InStr(endPosistion, newRecords, "$") - 1)
                                inputArray(draw, 6) = Mid$(newRecords, endPosistion, result - endPosistion + 1)
                                endPosistion = InStr(result, newRecords, "$") + 1

                                result = (InStr(endPosistion, newRecords, "-") - 1)
                                inputArray(draw, 7) = Mid$(newRecords, endPosistion, result - endPosistion + 1)

                                endPosistion = InStr(result, newRecords, "-") + 1

                                result = (InStr(endPosistion, newRecords, "$") - 1)
                                inputArray(draw, 8) = Mid$(newRecords, endPosistion, result - endPosistion + 1)
                                endPosistion = InStr(result, newRecords, "$") + 1

                                result = (InStr(endPosistion, newRecords, "-") - 1)
                                inputArray(draw, 9) = Mid$(newRecords, endPosistion, result - endPosistion + 1)

                                endPosistion = InStr(result, newRecords, "-") + 1

                                result = (InStr(endPosistion, newRecords, "$") - 1)
                                inputArray(draw, 10) = Mid$(newRecords, endPosistion, result - endPosistion + 1)
                                endPosistion = InStr(result, newRecords, "$") + 1

                                result = (InStr(endPosistion, newRecords, "-") - 1)
                                inputArray(draw, 11) = Mid$(newRecords, endPosistion, result - endPosistion + 1)

                                endPosistion = InStr(result, newRecords, "-") + 1

                                result = (InStr(endPosistion, newRecords, "$") - 1)
                                inputArray(draw, 12) = Mid$(newRecords, endPosistion, result - endPosistion + 1)
                                endPosistion = InStr(result, newRecords, "$") + 1

                                result = (InStr(endPosistion, newRecords, "-") - 1)
                                inputArray(draw, 13) = Mid$(newRecords, endPosistion, result - endPosistion + 1)

                                endPosistion = InStr(result, newRecords, "-") + 1

                                ' The last field runs up to the record's closing "|" instead of
                                ' another "$" or "-".
                                result = (InStr(endPosistion, newRecords, "|") - 1)
                                inputArray(draw, 14) = Mid$(newRecords, endPosistion, result - endPosistion + 1)

                            End If
                        End If
                        ' Skips the "|" and the two line-break characters: a "|" at 60 makes the
                        ' next record start at 63.
                        startPosition = strfound + 3 ' jump the seperator of | symbol
                        ' When no further "|" exists the loop stops, so text after the last "|" is
                        ' ignored.
                        strfound = InStr(startPosition, lastestRecords, "|")
                    End If
                Loop While strfound > 0
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills inputArray with the draw dates of year y from the classRecords table. For 2007 onward,
    ''' it then replaces each row named by a matching downloaded record.
    ''' </summary>
    Public Sub loadPassDate(ByVal y As Short, ByRef inputArray() As String)
        Dim record As New classRecords()
        ' Cleared so years without a table, or rows a table does not fill, keep no dates from the
        ' previous call.
        Array.Clear(inputArray, 0, inputArray.Length)


        Select Case y
            Case Is = 1976
                record.loadpassDate1976(inputArray)
            Case Is = 1977
                record.loadpassDate1977(inputArray)
            Case Is = 1978
                record.loadpassDate1978(inputArray)
            Case Is = 1979
                record.loadpassDate1979(inputArray)
            Case Is = 1980
                record.loadpassDate1980(inputArray)
            Case Is = 1981
                record.loadpassDate1981(inputArray)
            Case Is = 1982
                record.loadpassDate1982(inputArray)
            Case Is = 1983
                record.loadpassDate1983(inputArray)
            Case Is = 1984
                record.loadpassDate1984(inputArray)
            Case Is = 1985
                record.loadpassDate1985(inputArray)
            Case Is = 1986
                record.loadpassDate1986(inputArray)
            Case Is = 1987
                record.loadpassDate1987(inputArray)
            Case Is = 1988
                record.loadpassDate1988(inputArray)
            Case Is = 1989
                record.loadpassDate1989(inputArray)
            Case Is = 1990
                record.loadpassDate1990(inputArray)
            Case Is = 1991
                record.loadpassDate1991(inputArray)
            Case Is = 1992
                record.loadpassDate1992(inputArray)
            Case Is = 1993
                record.loadpassDate1993(inputArray)
            Case Is = 1994
                record.loadpassDate1994(inputArray)
            Case Is = 1995
                record.loadpassDate1995(inputArray)
            Case Is = 1996
                record.loadpassDate1996(inputArray)
            Case Is = 1997
                record.loadpassDate1997(inputArray)
            Case Is = 1998
                record.loadpassDate1998(inputArray)
            Case Is = 1999
                record.loadpassDate1999(inputArray)
            Case Is = 2000
                record.loadpassDate2000(inputArray)
            Case Is = 2001
                record.loadpassDate2001(inputArray)
            Case Is = 2002
                record.loadpassDate2002(inputArray)
            Case Is = 2003
                record.loadpassDate2003(inputArray)
            Case Is = 2004
                record.loadpassDate2004(inputArray)
            Case Is = 2005
                record.loadPassDate2005(inputArray)
            Case Is = 2006
                record.loadPassDate2006(inputArray)
            Case Is = 2007
                record.loadPassDate2007(inputArray)
            Case Is = 2008
                record.loadPassDate2008(inputArray)
            Case Is = 2009
                record.loadPassDate2009(inputArray)
            Case Is = 2010
                record.loadPassDate2010(inputArray)
            Case Is = 2011
                record.loadPassDate2011(inputArray)
            Case Is = 2012
                record.loadPassDate2012(inputArray)
        End Select
        ' Uses the same record scan as loadPassPrize, but takes only one fixed slice per record.
        If y >= 2007 Then
            If lastestRecords = "" Then
                ' nothing changed, so not need to update the array
            Else
                ' update the array  with new records update
                Dim draw As Short
                Dim strfound As UInt16
                Dim startPosition As UInt16
                Dim newRecords As String
                Dim newYear As Short
                strfound = InStr(1, lastestRecords, "|")
                startPosition = 1
                Do
                    If strfound > 0 Then
                        newRecords = Mid(lastestRecords, startPosition, strfound - startPosition + 1)
                        newYear = Mid(newRecords, 1, 4)
                        If newYear = y Then
                            draw = Mid(newRecords, 6, 3)
                            ' Draw numbers outside the array are skipped silently.
                            If draw >= 0 AndAlso draw <= inputArray.GetUpperBound(0) Then
                                ' Takes the five characters at 31-35, the width lastSixDrawResult
                                ' splits into characters 1-2 and 4-5.
                                inputArray(draw) = Mid(newRecords, 31, 5)
                            End If
                        End If
                        ' Same two-character line-break skip as in loadPassPrize: a "|" at 60
                        ' moves startPosition to 63.
                        startPosition = strfound + 3 ' jump the seperator of | symbol
                        strfound = InStr(startPosition, lastestRecords, "|")
                    End If
                Loop While strfound > 0
            End If
        End If

    End Sub
End Class
