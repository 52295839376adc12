' Loads one year of draw results into a two-dimensional Short array, counts draws over a span of
' years, and has one button handler for each year from 1976 to 2040. A year flows through
' loadpass: the matching cr.loadpassNNNN call fills the cleared array, then for 2024 onward rows
' parsed from the lastestRecords text are written over it. The highest filled row then becomes the
' draw count, and each row's first six numbers may be passed to sortArray. countPeriodNumberOfDraw
' calls loadpass once per year in its span and writes through the form's ResultPassArray and
' numberDraw fields, so after it returns they hold the span's last year. Each year button hands
' its year to comparePass as both the first and third argument, with 1 and 0 as the other two.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Convert

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fills inputArray for year y and sets totalNumberOfDraw. Rows are draw indexes counted from
    ''' 1, and columns 1 to 7 hold the numbers of one draw; row 0 and column 0 are never read here.
    ''' The array is cleared in full on entry, so nothing from an earlier call survives. Its upper
    ''' row bound must be at least 156 for the count loop below.
    ''' </summary>
    Public Sub loadpass(ByVal y As Short, ByRef inputArray(,) As Short, ByRef totalNumberOfDraw As Short, ByVal sortResult As String)
        Array.Clear(inputArray, 0, inputArray.Length)
        Dim i, j As Short
        Dim m, n, x As UShort
        Dim strDraw As String
        Dim year As Short

        ' Only years 1976 to 2040 have a case. Any other year leaves the array all zero from the
        ' Clear above, so a year before 1976 ends with totalNumberOfDraw 0, while a later year can
        ' still receive rows from lastestRecords below.
        Select Case y
            Case 1976 : cr.loadpass1976(inputArray)
            Case 1977 : cr.loadpass1977(inputArray)
            Case 1978 : cr.loadpass1978(inputArray)
            Case 1979 : cr.loadpass1979(inputArray)
            Case 1980 : cr.loadpass1980(inputArray)
            Case 1981 : cr.loadpass1981(inputArray)
            Case 1982 : cr.loadpass1982(inputArray)
            Case 1983 : cr.loadpass1983(inputArray)
            Case 1984 : cr.loadpass1984(inputArray)
            Case 1985 : cr.loadpass1985(inputArray)
            Case 1986 : cr.loadpass1986(inputArray)
            Case 1987 : cr.loadpass1987(inputArray)
            Case 1988 : cr.loadpass1988(inputArray)
            Case 1989 : cr.loadpass1989(inputArray)
            Case 1990 : cr.loadpass1990(inputArray)
            Case 1991 : cr.loadpass1991(inputArray)
            Case 1992 : cr.loadpass1992(inputArray)
            Case 1993 : cr.loadpass1993(inputArray)
            Case 1994 : cr.loadpass1994(inputArray)
            Case 1995 : cr.loadpass1995(inputArray)
            Case 1996 : cr.loadpass1996(inputArray)
            Case 1997 : cr.loadpass1997(inputArray)
            Case 1998 : cr.loadpass1998(inputArray)
            Case 1999 : cr.loadpass1999(inputArray)
            Case 2000 : cr.loadpass2000(inputArray)
            Case 2001 : cr.loadpass2001(inputArray)
            Case 2002 : cr.loadPass2002(inputArray)
            Case 2003 : cr.loadPass2003(inputArray)
            Case 2004 : cr.loadPass2004(inputArray)
            Case 2005 : cr.loadpass2005(inputArray)
            Case 2006 : cr.loadpass2006(inputArray)
            Case 2007 : cr.loadpass2007(inputArray)
            Case 2008 : cr.loadpass2008(inputArray)
            Case 2009 : cr.loadpass2009(inputArray)
            Case 2010 : cr.loadpass2010(inputArray)
            Case 2011 : cr.loadpass2011(inputArray)
            Case 2012 : cr.loadpass2012(inputArray)
            Case 2013 : cr.loadpass2013(inputArray)
            Case 2014 : cr.loadpass2014(inputArray)
            Case 2015 : cr.loadpass2015(inputArray)
            Case 2016 : cr.loadpass2016(inputArray)
            Case 2017 : cr.loadpass2017(inputArray)
            Case 2018 : cr.loadpass2018(inputArray)
            Case 2019 : cr.loadpass2019(inputArray)
            Case 2020 : cr.loadpass2020(inputArray)
            Case 2021 : cr.loadpass2021(inputArray)
            Case 2022 : cr.loadpass2022(inputArray)
            Case 2023 : cr.loadpass2023(inputArray)
            Case 2024 : cr.loadpass2024(inputArray)
            Case 2025 : cr.loadpass2025(inputArray)
            Case 2026 : cr.loadpass2026(inputArray)
            Case 2027 : cr.loadpass2027(inputArray)
            Case 2028 : cr.loadpass2028(inputArray)
            Case 2029 : cr.loadpass2029(inputArray)
            Case 2030 : cr.loadpass2030(inputArray)
            Case 2031 : cr.loadpass2031(inputArray)
            Case 2032 : cr.loadpass2032(inputArray)
            Case 2033 : cr.loadpass2033(inputArray)
            Case 2034 : cr.loadpass2034(inputArray)
            Case 2035 : cr.loadpass2035(inputArray)
            Case 2036 : cr.loadpass2036(inputArray)
            Case 2037 : cr.loadpass2037(inputArray)
            Case 2038 : cr.loadpass2038(inputArray)
            Case 2039 : cr.loadpass2039(inputArray)
            Case 2040 : cr.loadpass2040(inputArray)
        End Select

        ' From 2024 on, the text in lastestRecords is overlaid on what the year loader wrote. A
        ' row parsed here replaces, column by column, the loader's row with the same index.
        ' Records for other years are skipped, and an empty string skips the whole pass.
        If y >= 2024 AndAlso lastestRecords <> "" Then
            m = 1
            ' m marks the start of the current record and n the position of its closing "|". With
            ' no "|" in the text the loop never runs, and a trailing record without a "|" is
            ' ignored.
            n = InStr(1, lastestRecords, "|")
            Do While n > 0
                ' A record runs from m through its "|" inclusive and uses fixed positions: year in
                ' characters 1-4, draw index in 6-8, then seven two-digit numbers starting at 10,
                ' each three characters after the one before. Characters 5, 9, 12 and so on are
                ' not read. For example "2024-005-01-02-03-04-05-06-07|" sets row 5 of 2024 to 1,
                ' 2, 3, 4, 5, 6, 7.
                strDraw = Mid(lastestRecords, m, n - m + 1)
                ' CShort throws if these characters are not a number, so one malformed record ends
                ' the call with an exception.
                year = CShort(Mid(strDraw, 1, 4))
                If year = y Then
                    ' The index is used directly as the row. An index beyond the array's row bound
                    ' throws, and a row above 156 is never seen by the draw count below.
                    i = CShort(Mid(strDraw, 6, 3))
                    ' x walks the number fields: 10, 13, 16, 19, 22, 25, 28 for j = 1 to 7.
                    x = 10
                    For j = 1 To 7
                        inputArray(i, j) = CShort(Mid(strDraw, x, 2))
                        x += 3
                    Next
                End If
                ' The next record is taken to start three characters after this "|", so exactly
                ' two characters between records are skipped. A separator of any other length
                ' would shift every field of the records that follow.
                m = n + 3
                n = InStr(m, lastestRecords, "|")
            Loop
        End If
        ' The count is the highest row from 1 to 156 whose first number is above zero, not the
        ' number of filled rows. With rows 1 to 3 and 5 filled it is 5. A row with zero in column
        ' 1 is not counted, even if its other columns are set.
        totalNumberOfDraw = 0
        For j = 1 To 156
            If inputArray(j, 1) > 0 Then
                totalNumberOfDraw = j
            End If
        Next

        ' Sorting is skipped unless the argument equals "SORT". It covers only rows 1 to
        ' totalNumberOfDraw, so rows past the count are never passed.
        If sortResult = "SORT" Then
            For j = 1 To totalNumberOfDraw
                ' Only columns 1 to 6 of the row are handed to sortArray; column 7 is not passed.
                sortArray(inputArray(j, 1), inputArray(j, 2), inputArray(j, 3), inputArray(j, 4), inputArray(j, 5), inputArray(j, 6))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Every year button follows this pattern and differs only in the year. Supporting a new year
    ''' needs a button, a handler like this one and a matching case in loadpass.
    ''' </summary>
    Private Sub cmdPass1976_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1976.Click
        comparePass(1976, 1, 1976, 0)
    End Sub
    Private Sub cmdPass1977_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1977.Click
        comparePass(1977, 1, 1977, 0)
    End Sub
    Private Sub cmdPass1978_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1978.Click
        comparePass(1978, 1, 1978, 0)
    End Sub
    Private Sub cmdPass1979_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1979.Click
        comparePass(1979, 1, 1979, 0)
    End Sub
    Private Sub cmdPass1980_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1980.Click
        comparePass(1980, 1, 1980, 0)
    End Sub
    Private Sub cmdPass1981_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1981.Click
        comparePass(1981, 1, 1981, 0)
    End Sub
    Private Sub cmdPass1982_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1982.Click
        comparePass(1982, 1, 1982, 0)
    End Sub
    Private Sub cmdPass1983_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1983.Click
        comparePass(1983, 1, 1983, 0)
    End Sub
    Private Sub cmdPass1984_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1984.Click
        comparePass(1984, 1, 1984, 0)
    End Sub
    Private Sub cmdPass1985_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1985.Click
        comparePass(1985, 1, 1985, 0)
    End Sub
    Private Sub cmdPass1986_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1986.Click
        comparePass(1986, 1, 1986, 0)
    End Sub
    Private Sub cmdPass1987_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1987.Click
        comparePass(1987, 1, 1987, 0)
    End Sub
    Private Sub cmdPass1988_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1988.Click
        comparePass(1988, 1, 1988, 0)
    End Sub
    Private Sub cmdPass1989_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1989.Click
        comparePass(1989, 1, 1989, 0)
    End Sub
    Private Sub cmdPass1990_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1990.Click
        comparePass(1990, 1, 1990, 0)
    End Sub
    Private Sub cmdPass1991_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1991.Click
        comparePass(1991, 1, 1991, 0)
    End Sub
    Private Sub cmdPass1992_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1992.Click
        comparePass(1992, 1, 1992, 0)
    End Sub
    Private Sub cmdPass1993_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1993.Click
        comparePass(1993, 1, 1993, 0)
    End Sub
    Private Sub cmdPass1994_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1994.Click
        comparePass(1994, 1, 1994, 0)
    End Sub
    Private Sub cmdPass1995_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1995.Click
        comparePass(1995, 1, 1995, 0)
    End Sub
    Private Sub cmdPass1996_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1996.Click
        comparePass(1996, 1, 1996, 0)
    End Sub
    Private Sub cmdPass1997_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1997.Click
        comparePass(1997, 1, 1997, 0)
    End Sub
    Private Sub cmdPass1998_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1998.Click
        comparePass(1998, 1, 1998, 0)
    End Sub
    Private Sub cmdPass1999_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass1999.Click
        comparePass(1999, 1, 1999, 0)
    End Sub
    Private Sub cmdPass2000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2000.Click
        comparePass(2000, 1, 2000, 0)
    End Sub
    Private Sub cmdPass2001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2001.Click
        comparePass(2001, 1, 2001, 0)
    End Sub
    Private Sub cmdPass2002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2002.Click
        comparePass(2002, 1, 2002, 0)
    End Sub
    Private Sub cmdPass2003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2003.Click
        comparePass(2003, 1, 2003, 0)
    End Sub
    Private Sub cmdPass2004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2004.Click
        comparePass(2004, 1, 2004, 0)
    End Sub
    Private Sub cmdPass2005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2005.Click
        comparePass(2005, 1, 2005, 0)
    End Sub
    Private Sub cmdPass2006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2006.Click
        comparePass(2006, 1, 2006, 0)
    End Sub
    Private Sub cmdPass2007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2007.Click
        comparePass(2007, 1, 2007, 0)
    End Sub
    Private Sub cmdPass2008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2008.Click
        comparePass(2008, 1, 2008, 0)
    End Sub
    Private Sub cmdPass2009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2009.Click
        comparePass(2009, 1, 2009, 0)
    End Sub
    Private Sub cmdPass2010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2010.Click
        comparePass(2010, 1, 2010, 0)
    End Sub
    Private Sub cmdPass2011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2011.Click
        comparePass(2011, 1, 2011, 0)
    End Sub
    Private Sub cmdPass2012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2012.Click
        comparePass(2012, 1, 2012, 0)
    End Sub
    Private Sub cmdPass2013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2013.Click
        comparePass(2013, 1, 2013, 0)
    End Sub
    Private Sub cmdPass2014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2014.Click
        comparePass(2014, 1, 2014, 0)
    End Sub
    Private Sub cmdPass2015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2015.Click
        comparePass(2015, 1, 2015, 0)
    End Sub
    Private Sub cmdPass2016_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2016.Click
        comparePass(2016, 1, 2016, 0)
    End Sub
    Private Sub cmdPass2017_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2017.Click
        comparePass(2017, 1, 2017, 0)
    End Sub
    Private Sub cmdPass2018_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2018.Click
        comparePass(2018, 1, 2018, 0)
    End Sub
    Private Sub cmdPass2019_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2019.Click
        comparePass(2019, 1, 2019, 0)
    End Sub
    Private Sub cmdPass2020_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2020.Click
        comparePass(2020, 1, 2020, 0)
    End Sub
    Private Sub cmdPass2021_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2021.Click
        comparePass(2021, 1, 2021, 0)
    End Sub
    Private Sub cmdPass2022_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2022.Click
        comparePass(2022, 1, 2022, 0)
    End Sub
    Private Sub cmdPass2023_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2023.Click
        comparePass(2023, 1, 2023, 0)
    End Sub
    Private Sub cmdPass2024_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2024.Click
        comparePass(2024, 1, 2024, 0)
    End Sub
    Private Sub cmdPass2025_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2025.Click
        comparePass(2025, 1, 2025, 0)
    End Sub
    Private Sub cmdPass2026_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2026.Click
        comparePass(2026, 1, 2026, 0)
    End Sub
    Private Sub cmdPass2027_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2027.Click
        comparePass(2027, 1, 2027, 0)
    End Sub
    Private Sub cmdPass2028_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2028.Click
        comparePass(2028, 1, 2028, 0)
    End Sub
    Private Sub cmdPass2029_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2029.Click
        comparePass(2029, 1, 2029, 0)
    End Sub
    Private Sub cmdPass2030_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2030.Click
        comparePass(2030, 1, 2030, 0)
    End Sub
    Private Sub cmdPass2031_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2031.Click
        comparePass(2031, 1, 2031, 0)
    End Sub
    Private Sub cmdPass2032_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2032.Click
        comparePass(2032, 1, 2032, 0)
    End Sub
    Private Sub cmdPass2033_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2033.Click
        comparePass(2033, 1, 2033, 0)
    End Sub
    Private Sub cmdPass2034_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2034.Click
        comparePass(2034, 1, 2034, 0)
    End Sub
    Private Sub cmdPass2035_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2035.Click
        comparePass(2035, 1, 2035, 0)
    End Sub
    Private Sub cmdPass2036_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2036.Click
        comparePass(2036, 1, 2036, 0)
    End Sub
    Private Sub cmdPass2037_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2037.Click
        comparePass(2037, 1, 2037, 0)
    End Sub
    Private Sub cmdPass2038_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2038.Click
        comparePass(2038, 1, 2038, 0)
    End Sub
    Private Sub cmdPass2039_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2039.Click
        comparePass(2039, 1, 2039, 0)
    End Sub
    Private Sub cmdPass2040_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPass2040.Click
        comparePass(2040, 1, 2040, 0)
    End Sub
    ''' <summary>
    ''' Returns how many draws lie from draw d1 of year y1 through draw d2 of year y2, using the
    ''' per-year counts that loadpass finds. Every year in the span is loaded, sorted, into the
    ''' shared ResultPassArray and numberDraw. Callers relying on those fields therefore see them
    ''' overwritten with year y2's data.
    ''' </summary>
    Private Function countPeriodNumberOfDraw(ByVal y1 As Short, ByVal d1 As Short, ByVal y2 As Short, ByVal d2 As Short) As Long
        Dim numberOfDrawTmp As Long
        Dim i As Short
        numberOfDrawTmp = 0

        ' If y1 is greater than y2, the loop body never runs and the result is 0.
        For i = y1 To y2
            loadpass(i, ResultPassArray, numberDraw, "SORT")
            ' A d2 of 0 replaces the running total with the loaded year's count instead of adding
            ' to it. With y1 = y2 this gives the whole year and ignores d1.
            If d2 = 0 Then
                numberOfDrawTmp = numberDraw
            ElseIf y1 = y2 Then
                numberOfDrawTmp = d2 - d1 + 1
            ElseIf i = y2 Then
                numberOfDrawTmp += d2
            ElseIf i = y1 Then
                ' The first year contributes its draws from d1 through its last counted row. That
                ' row is the highest filled index, so gaps in the year's rows are included.
                numberOfDrawTmp += numberDraw - d1 + 1
            Else
                numberOfDrawTmp += numberDraw
            End If
        Next
        countPeriodNumberOfDraw = numberOfDrawTmp
    End Function

End Class
