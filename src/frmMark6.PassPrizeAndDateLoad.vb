' Builds per-year arrays of past draw prizes and draw dates. Each method clears the caller's
' array, fills it through the year-specific loader on cr, and then, for years from 2024 on, lays
' entries parsed from the form's lastestRecords string over it. Both methods walk lastestRecords
' the same way: each record ends in "|", begins with a four-digit year, and holds a three-digit
' row number in characters 6 to 8. The prize method splits a record's "$" and "-" delimited
' section into fifteen columns, while the date method takes a fixed five-character slice. Because
' the overlay runs after the cr loader, a matching record replaces whatever the loader put in the
' same row.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills inputArray with one row per draw of year y, using columns 0 to 14. Rows come first
    ''' from the cr loader for that year. For y of 2024 or later, rows come next from
    ''' lastestRecords. The array is passed in already sized, and it must have room for every row
    ''' number that lastestRecords can name for y.
    ''' </summary>
    Sub loadPassPrize(ByVal y As Int16, ByRef inputArray(,) As String) 'load all past date prize by year
        ' Clearing first keeps entries from a previously loaded year from leaking into a year
        ' whose loader fills fewer rows. A year with no matching Case keeps the cleared array, so
        ' the overlay below may be its only data.
        Array.Clear(inputArray, 0, inputArray.Length)
        Select Case y
            Case 1976
                cr.loadPassPrize1976(inputArray)
            Case 1977
                cr.loadPassPrize1977(inputArray)
            Case 1978
                cr.loadPassPrize1978(inputArray)
            Case 1979
                cr.loadPassPrize1979(inputArray)
            Case 1980
                cr.loadPassPrize1980(inputArray)
            Case 1981
                cr.loadPassPrize1981(inputArray)
            Case 1982
                cr.loadPassPrize1982(inputArray)
            Case 1983
                cr.loadPassPrize1983(inputArray)
            Case 1984
                cr.loadPassPrize1984(inputArray)
            Case 1985
                cr.loadPassPrize1985(inputArray)
            Case 1986
                cr.loadPassPrize1986(inputArray)
            Case 1987
                cr.loadPassPrize1987(inputArray)
            Case 1988
                cr.loadPassPrize1988(inputArray)
            Case 1989
                cr.loadPassPrize1989(inputArray)
            Case 1990
                cr.loadPassPrize1990(inputArray)
            Case 1991
                cr.loadPassPrize1991(inputArray)
            Case 1992
                cr.loadPassPrize1992(inputArray)
            Case 1993
                cr.loadPassPrize1993(inputArray)
            Case 1994
                cr.loadPassPrize1994(inputArray)
            Case 1995
                cr.loadPassPrize1995(inputArray)
            Case 1996
                cr.loadPassPrize1996(inputArray)
            Case 1997
                cr.loadPassPrize1997(inputArray)
            Case 1998
                cr.loadPassPrize1998(inputArray)
            Case 1999
                cr.loadPassPrize1999(inputArray)
            Case 2000
                cr.loadPassPrize2000(inputArray)
            Case 2001
                cr.loadPassPrize2001(inputArray)
            Case 2002
                cr.loadPassPrize2002(inputArray)
            Case 2003
                cr.loadPassPrize2003(inputArray)
            Case 2004
                cr.loadPassPrize2004(inputArray)
            Case 2005
                cr.loadPassPrize2005(inputArray)
            Case 2006
                cr.loadPassPrize2006(inputArray)
            Case 2007
                cr.loadPassPrize2007(inputArray)
            Case 2008
                cr.loadPassPrize2008(inputArray)
            Case 2009
                cr.loadPassPrize2009(inputArray)
            Case 2010
                cr.loadPassPrize2010(inputArray)
            Case 2011
                cr.loadPassPrize2011(inputArray)
            Case 2012
                cr.loadPassPrize2012(inputArray)
            Case 2013
                cr.loadPassPrize2013(inputArray)
            Case 2014
                cr.loadPassPrize2014(inputArray)
            Case 2015
                cr.loadPassPrize2015(inputArray)
            Case 2016
                cr.loadPassPrize2016(inputArray)
            Case 2017
                cr.loadPassPrize2017(inputArray)
            Case 2018
                cr.loadPassPrize2018(inputArray)
            Case 2019
                cr.loadPassPrize2019(inputArray)
            Case 2020
                cr.loadPassPrize2020(inputArray)
            Case 2021
                cr.loadPassPrize2021(inputArray)
            Case 2022
                cr.loadPassPrize2022(inputArray)
            Case 2023
                cr.loadPassPrize2023(inputArray)
            Case 2024
                cr.loadPassPrize2024(inputArray)
            Case 2025
                cr.loadPassPrize2025(inputArray)
            Case 2026
                cr.loadPassPrize2026(inputArray)
            Case 2027
                cr.loadPassPrize2027(inputArray)
        End Select
        ' The overlay only touches rows whose record year equals y, so records for other years in
        ' lastestRecords are skipped without effect.
        If y >= 2024 Then
            If lastestRecords <> "" Then
                ' Positions are held as UInt16, so lastestRecords must stay within 65535
                ' characters or an assignment overflows.
                Dim p1, p2, p3, p4 As UInt16
                Dim rStr As String
                Dim rYear As Int16
                Dim rNo As Int16

                p1 = 1
                ' p1 marks the start of the current record and p2 marks its closing "|". The loop
                ' ends when InStr returns 0, meaning no further "|" exists.
                p2 = InStr(1, lastestRecords, "|")
                Do While p2 > 0

                    ' rStr includes the trailing "|". The last column is cut against that "|"
                    ' below, so it must stay in the slice.
                    rStr = Mid(lastestRecords, p1, p2 - p1 + 1)
                    ' The first four characters must be numeric, because CType throws on text that
                    ' does not convert to Int16.
                    rYear = CType(Mid(rStr, 1, 4), Int16)

                    If rYear = y Then
                        ' The fifth character is skipped and characters 6 to 8 give the row index.
                        ' For example, a record starting "2024x015" writes to row 15.
                        rNo = CType(Mid(rStr, 6, 3), Int16)

                        p3 = 1
                        ' A matching record with no "$" leaves the row as the loader filled it.
                        If rStr.IndexOf("$") > -1 Then
                            ' The delimited section is read as $c0$c1-c2$c3-c4 and so on, up to
                            ' $c13-c14|. Column 0 sits between the first two "$" marks. Each later
                            ' pair is a "$" followed by a "-" that splits two columns. For
                            ' "$A$B-C$", the steps give inputArray(rNo,0)="A", then "B", then "C".
                            p3 = InStr(p3, rStr, "$") + 1
                            p4 = InStr(p3, rStr, "$") - 1
                            inputArray(rNo, 0) = Mid(rStr, p3, p4 - p3 + 1)

                            ' The search starts at p4, the last character of the previous column,
                            ' so the delimiter found is the one just after it. Starting at p3
                            ' would skip it and find the next one instead.
                            p3 = InStr(p4, rStr, "$") + 1
                            p4 = InStr(p3, rStr, "-") - 1
                            inputArray(rNo, 1) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "-") + 1
                            p4 = InStr(p3, rStr, "$") - 1
                            inputArray(rNo, 2) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "$") + 1
                            p4 = InStr(p3, rStr, "-") - 1
                            inputArray(rNo, 3) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "-") + 1
                            p4 = InStr(p3, rStr, "$") - 1
                            inputArray(rNo, 4) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "$") + 1
                            p4 = InStr(p3, rStr, "-") - 1
                            inputArray(rNo, 5) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "-") + 1
                            p4 = InStr(p3, rStr, "$") - 1
                            inputArray(rNo, 6) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "$") + 1
                            p4 = InStr(p3, rStr, "-") - 1
                            inputArray(rNo, 7) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "-") + 1
                            p4 = InStr(p3, rStr, "$") - 1
                            inputArray(rNo, 8) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "$") + 1
                            p4 = InStr(p3, rStr, "-") - 1
                            inputArray(rNo, 9) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "-") + 1
                            p4 = InStr(p3, rStr, "$") - 1
                            inputArray(rNo, 10) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "$") + 1
                            p4 = InStr(p3, rStr, "-") - 1
                            inputArray(rNo, 11) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "-") + 1
                            p4 = InStr(p3, rStr, "$") - 1
                            inputArray(rNo, 12) = Mid(rStr, p3, p4 - p3 + 1)

                            p3 = InStr(p4, rStr, "$") + 1
                            p4 = InStr(p3, rStr, "-") - 1
                            inputArray(rNo, 13) = Mid(rStr, p3, p4 - p3 + 1)

                            ' The final column ends at the record's closing "|" rather than at a
                            ' "$", which is why rStr keeps that character.
                            p3 = InStr(p4, rStr, "-") + 1
                            p4 = InStr(p3, rStr, "|") - 1
                            inputArray(rNo, 14) = Mid(rStr, p3, p4 - p3 + 1)

                        End If
                    End If

                    ' The next record starts three characters after the "|", so exactly two
                    ' characters are expected between records. A different separator length would
                    ' misalign the year and row fields.
                    p1 = p2 + 3
                    p2 = InStr(p1, lastestRecords, "|")
                Loop

            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills inputArray with one entry per draw of year y from the cr date loader, and then, for
    ''' 2024 and later, overlays entries from lastestRecords. The loader covers 1976 to 2040, a
    ''' wider range than the prize loader.
    ''' </summary>
    Sub loadPassDate(ByVal y As Int16, ByRef inputArray() As String)  'load all past date result date by year
        ' Clearing first means any year or row that neither source supplies is left as Nothing.
        Array.Clear(inputArray, 0, inputArray.Length)
        Select Case y
            Case 1976
                cr.loadpassDate1976(inputArray)
            Case 1977
                cr.loadpassDate1977(inputArray)
            Case 1978
                cr.loadpassDate1978(inputArray)
            Case 1979
                cr.loadpassDate1979(inputArray)
            Case 1980
                cr.loadpassDate1980(inputArray)
            Case 1981
                cr.loadpassDate1981(inputArray)
            Case 1982
                cr.loadpassDate1982(inputArray)
            Case 1983
                cr.loadpassDate1983(inputArray)
            Case 1984
                cr.loadpassDate1984(inputArray)
            Case 1985
                cr.loadpassDate1985(inputArray)
            Case 1986
                cr.loadpassDate1986(inputArray)
            Case 1987
                cr.loadpassDate1987(inputArray)
            Case 1988
                cr.loadpassDate1988(inputArray)
            Case 1989
                cr.loadpassDate1989(inputArray)
            Case 1990
                cr.loadpassDate1990(inputArray)
            Case 1991
                cr.loadpassDate1991(inputArray)
            Case 1992
                cr.loadpassDate1992(inputArray)
            Case 1993
                cr.loadpassDate1993(inputArray)
            Case 1994
                cr.loadpassDate1994(inputArray)
            Case 1995
                cr.loadpassDate1995(inputArray)
            Case 1996
                cr.loadpassDate1996(inputArray)
            Case 1997
                cr.loadpassDate1997(inputArray)
            Case 1998
                cr.loadpassDate1998(inputArray)
            Case 1999
                cr.loadpassDate1999(inputArray)
            Case 2000
                cr.loadpassDate2000(inputArray)
            Case 2001
                cr.loadpassDate2001(inputArray)
            Case 2002
                cr.loadpassDate2002(inputArray)
            Case 2003
                cr.loadpassDate2003(inputArray)
            Case 2004
                cr.loadpassDate2004(inputArray)
            Case 2005
                cr.loadPassDate2005(inputArray)
            Case 2006
                cr.loadPassDate2006(inputArray)
            Case 2007
                cr.loadPassDate2007(inputArray)
            Case 2008
                cr.loadPassDate2008(inputArray)
            Case 2009
                cr.loadPassDate2009(inputArray)
            Case 2010
                cr.loadPassDate2010(inputArray)
            Case 2011
                cr.loadPassDate2011(inputArray)
            Case 2012
                cr.loadPassDate2012(inputArray)
            Case 2013
                cr.loadPassDate2013(inputArray)
            Case 2014
                cr.loadPassDate2014(inputArray)
            Case 2015
                cr.loadPassDate2015(inputArray)
            Case 2016
                cr.loadPassDate2016(inputArray)
            Case 2017
                cr.loadPassDate2017(inputArray)
            Case 2018
                cr.loadPassDate2018(inputArray)
            Case 2019
                cr.loadPassDate2019(inputArray)
            Case 2020
                cr.loadPassDate2020(inputArray)
            Case 2021
                cr.loadPassDate2021(inputArray)
            Case 2022
                cr.loadPassDate2022(inputArray)
            Case 2023
                cr.loadPassDate2023(inputArray)
            Case 2024
                cr.loadPassDate2024(inputArray)
            Case 2025
                cr.loadPassDate2025(inputArray)
            Case 2026
                cr.loadPassDate2026(inputArray)
            Case 2027
                cr.loadPassDate2027(inputArray)
            Case 2028
                cr.loadPassDate2028(inputArray)
            Case 2029
                cr.loadPassDate2029(inputArray)
            Case 2030
                cr.loadPassDate2030(inputArray)
            Case 2031
                cr.loadPassDate2031(inputArray)
            Case 2032
                cr.loadPassDate2032(inputArray)
            Case 2033
                cr.loadPassDate2033(inputArray)
            Case 2034
                cr.loadPassDate2034(inputArray)
            Case 2035
                cr.loadPassDate2035(inputArray)
            Case 2036
                cr.loadPassDate2036(inputArray)
            Case 2037
                cr.loadPassDate2037(inputArray)
            Case 2038
                cr.loadPassDate2038(inputArray)
            Case 2039
                cr.loadPassDate2039(inputArray)
            Case 2040
                cr.loadPassDate2040(inputArray)
        End Select
        ' Walks lastestRecords with the same record layout and positioning as loadPassPrize, so
        ' both methods must change together if the format changes.
        If y >= 2024 Then
            If lastestRecords <> "" Then
                Dim p1, p2 As UInt16
                Dim rStr As String
                Dim rYear As Int16
                Dim rNo As Int16

                p1 = 1
                p2 = InStr(1, lastestRecords, "|")
                Do While p2 > 0

                    ' The record slice runs up to and including its closing "|". Its first four
                    ' characters must convert to Int16.
                    rStr = Mid(lastestRecords, p1, p2 - p1 + 1)
                    rYear = CType(Mid(rStr, 1, 4), Int16)

                    If rYear = y Then
                        ' Row index comes from characters 6 to 8, as in loadPassPrize. For
                        ' example, "2024x015" writes entry 15.
                        rNo = CType(Mid(rStr, 6, 3), Int16)
                        ' The date is read from the fixed five characters at positions 31 to 35,
                        ' regardless of any "$" section. This only works while the fields before
                        ' it keep their exact widths.
                        inputArray(rNo) = Mid(rStr, 31, 5)

                    End If

                    ' Skips the "|" and the two characters after it, matching how loadPassPrize
                    ' advances.
                    p1 = p2 + 3
                    p2 = InStr(p1, lastestRecords, "|")
                Loop

            End If
        End If

    End Sub

End Class
