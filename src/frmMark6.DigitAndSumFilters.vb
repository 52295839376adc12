' Screens a six-number combination against a set of independent filters. Each filter takes a
' setting string and the numbers n1 to n6, and returns False when the combination should be
' rejected and True when it passes. Most filters build one statistic from the numbers and compare
' it with the numeric level in filterValue. The statistics are runs, counts per last digit, tens
' digit or remainder by 12, sums, spans, and repeats against earlier draws. A setting that none of
' the branches recognise lets every combination through. Several checks compare only neighbouring
' parameters or treat n1 and n6 as the lowest and highest, so they assume the numbers arrive
' sorted ascending.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.VisualBasic


Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Rejects combinations that hold numbers spaced exactly 10 apart, which share a last digit in
    ''' successive decades. Setting "k" looks for k such numbers in steps of 10. Each clause anchors
    ''' on one number and tests later positions, so ascending 3, 13, 23 in any three slots trips
    ''' "3", and any single pair differing by 10 trips "2". The clause groups differ only in
    ''' filterValue, so setting "4" does not also reject a mere triple.
    ''' </summary>
    Public Function checkfilterLastDigit(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim returnValue As Boolean
        ' VB evaluates And before Or, so each physical line forms one complete clause. These
        ' operators do not short-circuit, so every comparison is evaluated.
        If filterValue = "5" And n1 + 10 = n2 And n1 + 20 = n3 And n1 + 30 = n4 And n1 + 40 = n5 Or
           filterValue = "5" And n1 + 10 = n2 And n1 + 20 = n3 And n1 + 30 = n4 And n1 + 40 = n6 Or
           filterValue = "5" And n1 + 10 = n2 And n1 + 20 = n3 And n1 + 30 = n5 And n1 + 40 = n6 Or
           filterValue = "5" And n1 + 10 = n2 And n1 + 20 = n4 And n1 + 30 = n5 And n1 + 40 = n6 Or
           filterValue = "5" And n1 + 10 = n3 And n1 + 20 = n4 And n1 + 30 = n5 And n1 + 40 = n6 Or
           filterValue = "5" And n2 + 10 = n3 And n2 + 20 = n4 And n2 + 30 = n5 And n2 + 40 = n6 Or
           filterValue = "4" And n1 + 10 = n2 And n1 + 20 = n3 And n1 + 30 = n4 Or
           filterValue = "4" And n1 + 10 = n2 And n1 + 20 = n3 And n1 + 30 = n5 Or
           filterValue = "4" And n1 + 10 = n2 And n1 + 20 = n3 And n1 + 30 = n6 Or
           filterValue = "4" And n1 + 10 = n2 And n1 + 20 = n4 And n1 + 30 = n5 Or
           filterValue = "4" And n1 + 10 = n2 And n1 + 20 = n4 And n1 + 30 = n6 Or
           filterValue = "4" And n1 + 10 = n2 And n1 + 20 = n5 And n1 + 30 = n6 Or
           filterValue = "4" And n1 + 10 = n3 And n1 + 20 = n4 And n1 + 30 = n5 Or
           filterValue = "4" And n1 + 10 = n3 And n1 + 20 = n4 And n1 + 30 = n6 Or
           filterValue = "4" And n1 + 10 = n3 And n1 + 20 = n5 And n1 + 30 = n6 Or
           filterValue = "4" And n1 + 10 = n4 And n1 + 20 = n5 And n1 + 30 = n6 Or
           filterValue = "4" And n2 + 10 = n3 And n2 + 20 = n4 And n2 + 30 = n5 Or
           filterValue = "4" And n2 + 10 = n3 And n2 + 20 = n4 And n2 + 30 = n6 Or
           filterValue = "4" And n2 + 10 = n3 And n2 + 20 = n5 And n2 + 30 = n6 Or
           filterValue = "4" And n2 + 10 = n4 And n2 + 20 = n5 And n2 + 30 = n6 Or
           filterValue = "4" And n3 + 10 = n4 And n3 + 20 = n5 And n3 + 30 = n6 Or
           filterValue = "3" And n1 + 10 = n2 And n1 + 20 = n3 Or
           filterValue = "3" And n1 + 10 = n2 And n1 + 20 = n4 Or
           filterValue = "3" And n1 + 10 = n2 And n1 + 20 = n5 Or
           filterValue = "3" And n1 + 10 = n2 And n1 + 20 = n6 Or
           filterValue = "3" And n1 + 10 = n3 And n1 + 20 = n4 Or
           filterValue = "3" And n1 + 10 = n3 And n1 + 20 = n5 Or
           filterValue = "3" And n1 + 10 = n3 And n1 + 20 = n6 Or
           filterValue = "3" And n1 + 10 = n4 And n1 + 20 = n5 Or
           filterValue = "3" And n1 + 10 = n4 And n1 + 20 = n6 Or
           filterValue = "3" And n1 + 10 = n5 And n1 + 20 = n6 Or
           filterValue = "3" And n2 + 10 = n3 And n2 + 20 = n4 Or
           filterValue = "3" And n2 + 10 = n3 And n2 + 20 = n5 Or
           filterValue = "3" And n2 + 10 = n3 And n2 + 20 = n6 Or
           filterValue = "3" And n2 + 10 = n4 And n2 + 20 = n5 Or
           filterValue = "3" And n2 + 10 = n4 And n2 + 20 = n6 Or
           filterValue = "3" And n2 + 10 = n5 And n2 + 20 = n6 Or
           filterValue = "3" And n3 + 10 = n4 And n3 + 20 = n5 Or
           filterValue = "3" And n3 + 10 = n4 And n3 + 20 = n6 Or
           filterValue = "3" And n3 + 10 = n5 And n3 + 20 = n6 Or
           filterValue = "3" And n4 + 10 = n5 And n4 + 20 = n6 Or
           filterValue = "2" And n1 + 10 = n2 Or
           filterValue = "2" And n1 + 10 = n3 Or
           filterValue = "2" And n1 + 10 = n4 Or
           filterValue = "2" And n1 + 10 = n5 Or
           filterValue = "2" And n1 + 10 = n6 Or
           filterValue = "2" And n2 + 10 = n3 Or
           filterValue = "2" And n2 + 10 = n4 Or
           filterValue = "2" And n2 + 10 = n5 Or
           filterValue = "2" And n2 + 10 = n6 Or
           filterValue = "2" And n3 + 10 = n4 Or
           filterValue = "2" And n3 + 10 = n5 Or
           filterValue = "2" And n3 + 10 = n6 Or
           filterValue = "2" And n4 + 10 = n5 Or
           filterValue = "2" And n4 + 10 = n6 Or
           filterValue = "2" And n5 + 10 = n6 Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Counts how many numbers share each remainder modulo 12 and rejects when the largest group
    ''' reaches the setting. Setting "5" compares with equality while the lower settings use
    ''' at-least. Example: 2, 14, 26, 30, 31, 40 give remainders 2, 2, 2, 6, 7, 4, so maxCount is 3.
    ''' Settings "2" and "3" reject it and "4" lets it pass.
    ''' </summary>
    Public Function checkfilterTeam12Count(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim LastDigitCount(0 To 12) As Short
        Dim maxCount, i As Short
        Dim returnValue As Boolean
        LastDigitCount(n1 Mod 12) = LastDigitCount(n1 Mod 12) + 1
        LastDigitCount(n2 Mod 12) = LastDigitCount(n2 Mod 12) + 1
        LastDigitCount(n3 Mod 12) = LastDigitCount(n3 Mod 12) + 1
        LastDigitCount(n4 Mod 12) = LastDigitCount(n4 Mod 12) + 1
        LastDigitCount(n5 Mod 12) = LastDigitCount(n5 Mod 12) + 1
        LastDigitCount(n6 Mod 12) = LastDigitCount(n6 Mod 12) + 1
        ' For non-negative input Mod 12 yields 0 to 11, so slot 12 is never filled and the scan
        ' stops at 11. maxCount starts at its default of 0.
        For i = 0 To 11
            If LastDigitCount(i) > maxCount Then maxCount = LastDigitCount(i)
        Next i
        If filterValue = "5" And maxCount = 5 Or
           filterValue = "4" And maxCount >= 4 Or
           filterValue = "3" And maxCount >= 3 Or
           filterValue = "2" And maxCount >= 2 Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Uses the same scheme as the remainder-by-12 check but groups by last digit (Mod 10).
    ''' Example: 3, 13, 23, 33, 40, 45 put four numbers under digit 3, so maxCount is 4 and settings
    ''' "2" to "4" reject the combination.
    ''' </summary>
    Public Function checkfilterLastDigitCount(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim LastDigitCount(0 To 10) As Short
        Dim maxCount, i As Short
        Dim returnValue As Boolean
        LastDigitCount(n1 Mod 10) = LastDigitCount(n1 Mod 10) + 1
        LastDigitCount(n2 Mod 10) = LastDigitCount(n2 Mod 10) + 1
        LastDigitCount(n3 Mod 10) = LastDigitCount(n3 Mod 10) + 1
        LastDigitCount(n4 Mod 10) = LastDigitCount(n4 Mod 10) + 1
        LastDigitCount(n5 Mod 10) = LastDigitCount(n5 Mod 10) + 1
        LastDigitCount(n6 Mod 10) = LastDigitCount(n6 Mod 10) + 1
        For i = 0 To 9
            If LastDigitCount(i) > maxCount Then maxCount = LastDigitCount(i)
        Next i
        If filterValue = "5" And maxCount = 5 Or
           filterValue = "4" And maxCount >= 4 Or
           filterValue = "3" And maxCount >= 3 Or
           filterValue = "2" And maxCount >= 2 Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Groups numbers by tens digit, so 1 to 9 land in slot 0 and 40 to 49 in slot 4. It rejects
    ''' when one decade holds at least the set count, and "6" needs all six in one decade. Example:
    ''' 10, 12, 15, 17, 19, 30 put five in slot 1, so maxCount 5 is rejected by "3", "4" and "5".
    ''' </summary>
    Public Function checkfilterSecondDigitCount(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim SecondDigitCount(0 To 5) As Short
        Dim maxCount, i As Short
        Dim returnValue As Boolean
        ' Floor returns a Double, and Option Strict Off lets it be converted implicitly to the
        ' array index.
        SecondDigitCount(Floor(n1 / 10)) = SecondDigitCount(Floor(n1 / 10)) + 1
        SecondDigitCount(Floor(n2 / 10)) = SecondDigitCount(Floor(n2 / 10)) + 1
        SecondDigitCount(Floor(n3 / 10)) = SecondDigitCount(Floor(n3 / 10)) + 1
        SecondDigitCount(Floor(n4 / 10)) = SecondDigitCount(Floor(n4 / 10)) + 1
        SecondDigitCount(Floor(n5 / 10)) = SecondDigitCount(Floor(n5 / 10)) + 1
        SecondDigitCount(Floor(n6 / 10)) = SecondDigitCount(Floor(n6 / 10)) + 1
        ' The scan covers slots 0 to 4 only, so numbers counted in slot 5 do not raise maxCount.
        For i = 0 To 4
            If SecondDigitCount(i) > maxCount Then maxCount = SecondDigitCount(i)
        Next i
        If filterValue = "6" And maxCount = 6 Or
           filterValue = "5" And maxCount >= 5 Or
           filterValue = "4" And maxCount >= 4 Or
           filterValue = "3" And maxCount >= 3 Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Rejects runs of consecutive numbers that stay within one decade. Only neighbouring
    ''' parameters are compared, so a run is seen only when the input is ascending. Setting "k"
    ''' matches k consecutive positions; for example, 11, 12, 13 in n2 to n4 trip "3". The pair 19,
    ''' 20 is not a run here because Floor places them in decades 1 and 2.
    ''' </summary>
    Public Function checkfilterSecondDigit(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim returnValue As Boolean
        If filterValue = "6" And n1 + 1 = n2 And n2 + 1 = n3 And n3 + 1 = n4 And n4 + 1 = n5 And n5 + 1 = n6 And Floor(n1 / 10) = Floor(n2 / 10) And Floor(n2 / 10) = Floor(n3 / 10) And Floor(n3 / 10) = Floor(n4 / 10) And Floor(n4 / 10) = Floor(n5 / 10) And Floor(n5 / 10) = Floor(n6 / 10) Or
           filterValue = "5" And n1 + 1 = n2 And n2 + 1 = n3 And n3 + 1 = n4 And n4 + 1 = n5 And Floor(n1 / 10) = Floor(n2 / 10) And Floor(n2 / 10) = Floor(n3 / 10) And Floor(n3 / 10) = Floor(n4 / 10) And Floor(n4 / 10) = Floor(n5 / 10) Or
           filterValue = "5" And n2 + 1 = n3 And n3 + 1 = n4 And n4 + 1 = n5 And n5 + 1 = n6 And Floor(n2 / 10) = Floor(n3 / 10) And Floor(n3 / 10) = Floor(n4 / 10) And Floor(n4 / 10) = Floor(n5 / 10) And Floor(n5 / 10) = Floor(n6 / 10) Or
           filterValue = "4" And n1 + 1 = n2 And n2 + 1 = n3 And n3 + 1 = n4 And Floor(n1 / 10) = Floor(n2 / 10) And Floor(n2 / 10) = Floor(n3 / 10) And Floor(n3 / 10) = Floor(n4 / 10) Or
           filterValue = "4" And n2 + 1 = n3 And n3 + 1 = n4 And n4 + 1 = n5 And Floor(n2 / 10) = Floor(n3 / 10) And Floor(n3 / 10) = Floor(n4 / 10) And Floor(n4 / 10) = Floor(n5 / 10) Or
           filterValue = "4" And n3 + 1 = n4 And n4 + 1 = n5 And n5 + 1 = n6 And Floor(n3 / 10) = Floor(n4 / 10) And Floor(n4 / 10) = Floor(n5 / 10) And Floor(n5 / 10) = Floor(n6 / 10) Or
           filterValue = "3" And n1 + 1 = n2 And n2 + 1 = n3 And Floor(n1 / 10) = Floor(n2 / 10) And Floor(n2 / 10) = Floor(n3 / 10) Or
           filterValue = "3" And n2 + 1 = n3 And n3 + 1 = n4 And Floor(n2 / 10) = Floor(n3 / 10) And Floor(n3 / 10) = Floor(n4 / 10) Or
           filterValue = "3" And n3 + 1 = n4 And n4 + 1 = n5 And Floor(n3 / 10) = Floor(n4 / 10) And Floor(n4 / 10) = Floor(n5 / 10) Or
           filterValue = "3" And n4 + 1 = n5 And n5 + 1 = n6 And Floor(n4 / 10) = Floor(n5 / 10) And Floor(n5 / 10) = Floor(n6 / 10) Or
           filterValue = "2" And n1 + 1 = n2 And Floor(n1 / 10) = Floor(n2 / 10) Or
           filterValue = "2" And n2 + 1 = n3 And Floor(n2 / 10) = Floor(n3 / 10) Or
           filterValue = "2" And n3 + 1 = n4 And Floor(n3 / 10) = Floor(n4 / 10) Or
           filterValue = "2" And n4 + 1 = n5 And Floor(n4 / 10) = Floor(n5 / 10) Or
           filterValue = "2" And n5 + 1 = n6 And Floor(n5 / 10) = Floor(n6 / 10) Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Computes the binomial coefficient n! / (r! (n - r)!) from three descending products held in
    ''' Double. A zero start skips its loop and leaves a factor of 1, so nCr(n, 0) and nCr(n, n)
    ''' return 1. Example: nCr(6, 2) = 720 / (2 × 24) = 15.
    ''' </summary>
    Private Function nCr(ByVal n As Byte, ByVal r As Byte) As Double
        Dim nfact, rfact, nMinusRfact As Double
        nfact = 1
        Dim temp1 As Byte = n
        Do Until temp1 = 0
            nfact *= temp1
            temp1 -= 1
        Loop
        rfact = 1
        Dim temp2 As Byte = r
        Do Until temp2 = 0
            rfact *= temp2
            temp2 -= 1
        Loop
        nMinusRfact = 1
        Dim temp3 As Byte = n - r
        Do Until temp3 = 0
            nMinusRfact *= temp3
            temp3 -= 1
        Loop
        Return nfact / (rfact * nMinusRfact)
    End Function
    ''' <summary>
    ''' Counts how many of the six values in row 1 of lastDrawArray (columns 1 to 6) appear anywhere
    ''' among n1 to n6, and rejects when that overlap reaches the setting. Setting "6" needs a full
    ''' match. Example: sharing 7 and 21 with that row gives repeatCount 2, which "1" and "2"
    ''' reject.
    ''' </summary>
    Public Function checkfilterRepeatLast(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim returnValue As Boolean
        Dim repeatCount, i As Byte
        For i = 1 To 6
            If n1 = lastDrawArray(1, i) Or n2 = lastDrawArray(1, i) Or n3 = lastDrawArray(1, i) Or n4 = lastDrawArray(1, i) Or n5 = lastDrawArray(1, i) Or n6 = lastDrawArray(1, i) Then
                repeatCount += 1
            End If
        Next i
        If filterValue = "6" And repeatCount = 6 Or
           filterValue = "5" And repeatCount >= 5 Or
           filterValue = "4" And repeatCount >= 4 Or
           filterValue = "3" And repeatCount >= 3 Or
           filterValue = "2" And repeatCount >= 2 Or
           filterValue = "1" And repeatCount >= 1 Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Searches past draws for a single draw that shares at least the set number of values with the
    ''' combination. With "None", filterCount is 0, so neither loop runs and the result is True.
    ''' </summary>
    Public Function checkfilterRepeatAllRecord(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim returnValue As Boolean
        Dim repeatCount, filterCount As Byte
        Dim roundCount, i, j As Short
        repeatCount = 0
        roundCount = 1976
        j = 1
        If filterValue = "None" Then
            filterCount = 0
        Else
            ' With Option Strict Off the setting string is converted implicitly to Byte. A
            ' non-numeric value other than "None" therefore raises a conversion error.
            filterCount = filterValue
        End If
        ' Rounds are scanned from 1976 up to RECENTYEAR. A True cancelGeneration stops the scan
        ' early, leaving repeatCount from the last row examined.
        Do While roundCount <= RECENTYEAR And repeatCount < filterCount And cancelGeneration = False
            ' Rows 1 to numberDraw of ResultPassArray are read right after this call, so it must
            ' leave them filled for roundCount.
            loadpass(roundCount, ResultPassArray, numberDraw, "SORT")
            j = 1
            Do While j <= numberDraw And repeatCount < filterCount And cancelGeneration = False
                ' The count restarts for every row, so it measures overlap with one draw, not
                ' across draws. The loops stop as soon as one row reaches filterCount, and that
                ' value carries to the verdict. Example: with setting "3", a past row holding
                ' three of the six numbers exits with repeatCount 3 and gives False. Without such
                ' a row the final count stays below filterCount, so the result is True.
                repeatCount = 0
                i = 1
                Do While i <= 6
                    If n1 = ResultPassArray(j, i) Then repeatCount = repeatCount + 1
                    i = i + 1
                Loop
                i = 1
                Do While i <= 6
                    If n2 = ResultPassArray(j, i) Then repeatCount = repeatCount + 1
                    i = i + 1
                Loop
                i = 1
                Do While i <= 6
                    If n3 = ResultPassArray(j, i) Then repeatCount = repeatCount + 1
                    i = i + 1
                Loop
                i = 1
                Do While i <= 6
                    If n4 = ResultPassArray(j, i) Then repeatCount = repeatCount + 1
                    i = i + 1
                Loop
                i = 1
                Do While i <= 6
                    If n5 = ResultPassArray(j, i) Then repeatCount = repeatCount + 1
                    i = i + 1
                Loop
                i = 1
                Do While i <= 6
                    If n6 = ResultPassArray(j, i) Then repeatCount = repeatCount + 1
                    i = i + 1
                Loop
                j += 1
            Loop
            roundCount = roundCount + 1
        Loop
        If filterValue = "6" And repeatCount = 6 Or
           filterValue = "5" And repeatCount >= 5 Or
           filterValue = "4" And repeatCount >= 4 Or
           filterValue = "3" And repeatCount >= 3 Or
           filterValue = "2" And repeatCount >= 2 Or
           filterValue = "1" And repeatCount >= 1 Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Only setting "1" is active, and it rejects a combination whose total lies outside min to max
    ''' inclusive. Example: 1 to 6 total 21, so with min 100 the combination is rejected.
    ''' </summary>
    Public Function checkfilterSum(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal min As Short, ByVal max As Short) As Boolean
        Dim returnValue As Boolean
        Dim sum As Short
        sum = n1 + n2 + n3 + n4 + n5 + n6
        If filterValue = "1" And (sum < min Or sum > max) Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Setting "1" rejects even totals and "2" rejects odd ones. Example: 1 to 6 total 21, which is
    ''' odd, so it passes "1" and fails "2".
    ''' </summary>
    Public Function checkfilterSumEvenOdd(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim returnValue As Boolean
        Dim sum As Short
        sum = n1 + n2 + n3
        sum = sum + (n4 + n5 + n6)
        If filterValue = "1" And sum Mod 2 = 0 Then
            returnValue = False
        ElseIf filterValue = "2" And sum Mod 2 = 1 Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Measures n6 minus n1, which equals highest minus lowest only for ascending input. Under
    ''' setting "1" it rejects spans outside min to max. Example: n1 = 5 and n6 = 40 give a span of
    ''' 35.
    ''' </summary>
    Public Function checkfilterHeadTail(ByVal filterValue As String, ByVal n1 As Short, ByVal n6 As Short, ByVal min As Short, ByVal max As Short) As Boolean
        Dim returnValue As Boolean
        Dim sum As Short
        sum = n6 - n1
        If filterValue = "1" And (sum < min Or sum > max) Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Subtracts the total of the lower three numbers from the total of the upper three, and
    ''' rejects under setting "1" when the result falls outside min to max. Example: 1, 2, 3, 40,
    ''' 41, 42 give 123 − 6 = 117.
    ''' </summary>
    Public Function checkfilter2PartSumDiff(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short, ByVal min As Short, ByVal max As Short) As Boolean
        Dim returnValue As Boolean
        Dim sum As Short
        sum = n4 + n5 + n6 - (n1 + n2 + n3)
        If filterValue = "1" And (sum < min Or sum > max) Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Splits combinations at a total of 151. Setting "1" rejects totals below 151 and "2" rejects
    ''' totals of 151 and above. Example: a total of 150 fails "1" and passes "2".
    ''' </summary>
    Public Function checkfilterLargeSmall(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim returnValue As Boolean
        Dim sum As Short
        sum = n1 + n2 + n3 + n4 + n5 + n6
        If filterValue = "1" And sum < 151 Then
            returnValue = False
        ElseIf filterValue = "2" And sum >= 151 Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
    ''' <summary>
    ''' Counts how many distinct last digits occur and rejects when fewer than the set number
    ''' appear. Example: 3, 13, 23, 4, 14, 5 cover digits 3, 4 and 5, so diffCount is 3. Settings
    ''' "4" to "6" reject it, while "2" and "3" pass it.
    ''' </summary>
    Public Function checkfilterDiffLastDigitCount(ByVal filterValue As String, ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim LastDigitCount(0 To 10) As Short
        Dim diffCount, i As Short
        Dim returnValue As Boolean
        LastDigitCount(n1 Mod 10) = LastDigitCount(n1 Mod 10) + 1
        LastDigitCount(n2 Mod 10) = LastDigitCount(n2 Mod 10) + 1
        LastDigitCount(n3 Mod 10) = LastDigitCount(n3 Mod 10) + 1
        LastDigitCount(n4 Mod 10) = LastDigitCount(n4 Mod 10) + 1
        LastDigitCount(n5 Mod 10) = LastDigitCount(n5 Mod 10) + 1
        LastDigitCount(n6 Mod 10) = LastDigitCount(n6 Mod 10) + 1
        For i = 0 To 9
            If LastDigitCount(i) > 0 Then diffCount = diffCount + 1
        Next i
        If filterValue = "6" And diffCount < 6 Or
            filterValue = "5" And diffCount < 5 Or
            filterValue = "4" And diffCount < 4 Or
            filterValue = "3" And diffCount < 3 Or
            filterValue = "2" And diffCount < 2 Then
            returnValue = False
        Else
            returnValue = True
        End If
        Return returnValue
    End Function
End Class
