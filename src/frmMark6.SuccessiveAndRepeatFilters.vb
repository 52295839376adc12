' Holds filter predicates that test one six-number combination against a rule and return True to
' keep it or False to reject it, plus helpers that show or hide paging controls for two result
' boxes. Most filters read their strictness from the filterValue string, and any value a filter
' does not test for keeps every combination. The consecutive-number checks compare only
' neighbours, so they expect n1 to n6 sorted ascending. Several filters compare a derived value
' with form-level arrays read up to index 156, scanning a trailing window sized by lastDrawCount,
' so those arrays must be filled before the filters run. Others read form-level helpers and values
' such as separateCount, maxSep, checkBallColor, SideNumber, nextDrawMonth and nextDrawDay, which
' this code never sets.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region "篩選"
    ''' <summary>
    ''' Counts how many of the tens groups 0-9, 10-19, 20-29, 30-39 and 40-49 hold at least one
    ''' number, and rejects when that count is below filterValue. For 1, 5, 12, 18, 33, 41 the
    ''' groups 0, 1, 3 and 4 are hit, so the count is 4: "5" rejects and "4" keeps.
    ''' </summary>
    Public Function checkfilterDiffSecondDigitCount(ByVal filterValue As String, _
                                                    ByVal n1 As Short, _
                                                    ByVal n2 As Short, _
                                                    ByVal n3 As Short, _
                                                    ByVal n4 As Short, _
                                                    ByVal n5 As Short, _
                                                    ByVal n6 As Short) As Boolean

        Dim checkflag As Boolean
        ' Slots run from 0 to 5, so a number from 50 to 59 is stored without error, but only slots
        ' 0 to 4 are read below. A number of 60 or more, or a negative one, indexes outside the
        ' array and throws.
        Dim diffSecondDigitCountArray(5) As Short  ' 十位數分佈計算：0-4
        Dim a As Short
        Dim diffSecondDigitCount As Short = 0 'diffSecondDigitCountArray計算結果：第1-4位數號碼數目(0就是=5)

        ' Int floors the Double quotient, so 49 / 10 = 4.9 lands in slot 4 and -1 / 10 lands at
        ' index -1.
        diffSecondDigitCountArray(Int(n1 / 10)) += 1
        diffSecondDigitCountArray(Int(n2 / 10)) += 1
        diffSecondDigitCountArray(Int(n3 / 10)) += 1
        diffSecondDigitCountArray(Int(n4 / 10)) += 1
        diffSecondDigitCountArray(Int(n5 / 10)) += 1
        diffSecondDigitCountArray(Int(n6 / 10)) += 1

        ' Slot 5 is skipped, so numbers from 50 to 59 add nothing to the distinct count.
        For a = 0 To 4
            If diffSecondDigitCountArray(a) > 0 Then
                diffSecondDigitCount += 1
            End If
        Next

        ' Only "1" to "5" are tested, and each rejects when fewer distinct groups are present than
        ' the chosen value.
        If (filterValue = "5" And diffSecondDigitCount < 5) Or _
        (filterValue = "4" And diffSecondDigitCount < 4) Or _
        (filterValue = "3" And diffSecondDigitCount < 3) Or _
        (filterValue = "2" And diffSecondDigitCount < 2) Or _
        (filterValue = "1" And diffSecondDigitCount < 1) Then

            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Finds the longest run of neighbours, taken in the order n1 to n6, that checkBallColor maps
    ''' to the same string, and rejects when that run reaches filterValue. Colours A, A, B, B, B, C
    ''' give a longest run of 3, so "3" rejects and "4" keeps.
    ''' </summary>
    Public Function checkfilterSuccessiveColor(ByVal filterValue As String, _
                                               ByVal n1 As Short, _
                                               ByVal n2 As Short, _
                                               ByVal n3 As Short, _
                                               ByVal n4 As Short, _
                                               ByVal n5 As Short, _
                                               ByVal n6 As Short) As Boolean

        Dim checkflag As Boolean
        Dim max As Byte = 0
        Dim i As Byte = 0
        Dim count As Byte = 0
        Dim oldColor As String = ""
        ' The Short arguments are narrowed into a Byte array, so each number must fit in 0 to 255
        ' or the conversion throws.
        Dim a() As Byte = {n1, n2, n3, n4, n5, n6}

        For i = 0 To 5
            ' A colour equal to the previous ball's colour extends the current run; any other
            ' colour starts a new run of length 1.
            If checkBallColor(a(i)) = oldColor Then
                count += 1
            Else
                count = 1
            End If
            oldColor = checkBallColor(a(i))

            If count >= max Then
                max = count
            End If
        Next

        If (filterValue = "6" And max = 6) Or _
           (filterValue = "5" And max >= 5) Or _
           (filterValue = "4" And max >= 4) Or _
           (filterValue = "3" And max >= 3) Or _
           (filterValue = "2" And max >= 2) Or _
           (filterValue = "1" And max >= 1) Then

            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Counts isolated consecutive pairs, meaning runs of exactly two neighbours, by testing the
    ''' five links n1-n2 through n5-n6. The branches cover every layout of links that do not touch:
    ''' one link gives 1, two separated links give 2, and links 1, 3 and 5 together give 3. Any
    ''' layout in which two adjacent links form a run of three or more matches no branch and leaves
    ''' count at 0, so 3, 4, 5, 20, 30, 40 is kept here.
    ''' </summary>
    Public Function checkfilterSuccessiveTwo(ByVal filterValue As String, _
                                             ByVal n1 As Short, _
                                             ByVal n2 As Short, _
                                             ByVal n3 As Short, _
                                             ByVal n4 As Short, _
                                             ByVal n5 As Short, _
                                             ByVal n6 As Short) As Boolean

        Dim checkflag As Boolean
        Dim count As Byte = 0

        ' Each of the next five branches has exactly one link, at positions 1 to 5 in turn.
        If n1 + 1 = n2 And _
           n2 + 1 <> n3 And _
           n3 + 1 <> n4 And _
           n4 + 1 <> n5 And _
           n5 + 1 <> n6 Then

            count = 1

        ElseIf n1 + 1 <> n2 And _
               n2 + 1 = n3 And _
               n3 + 1 <> n4 And _
               n4 + 1 <> n5 And _
               n5 + 1 <> n6 Then

            count = 1

        ElseIf n1 + 1 <> n2 And _
               n2 + 1 <> n3 And _
               n3 + 1 = n4 And _
               n4 + 1 <> n5 And _
               n5 + 1 <> n6 Then

            count = 1

        ElseIf n1 + 1 <> n2 And _
               n2 + 1 <> n3 And _
               n3 + 1 <> n4 And _
               n4 + 1 = n5 And _
               n5 + 1 <> n6 Then

            count = 1

        ElseIf n1 + 1 <> n2 And _
               n2 + 1 <> n3 And _
               n3 + 1 <> n4 And _
               n4 + 1 <> n5 And _
               n5 + 1 = n6 Then

            count = 1

        ElseIf n1 + 1 = n2 And _
               n2 + 1 <> n3 And _
               n3 + 1 = n4 And _
               n4 + 1 <> n5 And _
               n5 + 1 <> n6 Then

            ' This is the first of six two-link layouts; here n1-n2 and n3-n4 hold, as in 3, 4,
            ' 10, 11, 20, 30.
            count = 2

        ElseIf n1 + 1 = n2 And _
               n2 + 1 <> n3 And _
               n3 + 1 <> n4 And _
               n4 + 1 = n5 And _
               n5 + 1 <> n6 Then

            count = 2

        ElseIf n1 + 1 = n2 And _
               n2 + 1 <> n3 And _
               n3 + 1 <> n4 And _
               n4 + 1 <> n5 And _
               n5 + 1 = n6 Then

            count = 2

        ElseIf n1 + 1 <> n2 And _
               n2 + 1 = n3 And _
               n3 + 1 <> n4 And _
               n4 + 1 = n5 And _
               n5 + 1 <> n6 Then

            count = 2

        ElseIf n1 + 1 <> n2 And _
               n2 + 1 = n3 And _
               n3 + 1 <> n4 And _
               n4 + 1 <> n5 And _
               n5 + 1 = n6 Then

            count = 2

        ElseIf n1 + 1 <> n2 And _
               n2 + 1 <> n3 And _
               n3 + 1 = n4 And _
               n4 + 1 <> n5 And _
               n5 + 1 = n6 Then

            count = 2

        ElseIf n1 + 1 = n2 And _
               n2 + 1 <> n3 And _
               n3 + 1 = n4 And _
               n4 + 1 <> n5 And _
               n5 + 1 = n6 Then

            ' All three separated links hold, as in 1, 2, 5, 6, 9, 10, which is the most pairs six
            ' numbers can hold.
            count = 3

        End If

        ' Rejects when the number of isolated pairs reaches filterValue. For 3, 4, 10, 11, 20, 30
        ' the count is 2, so "1" and "2" reject and "3" keeps.
        If (filterValue = "3" And count >= 3) Or _
           (filterValue = "2" And count >= 2) Or _
           (filterValue = "1" And count >= 1) Then

            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Counts isolated runs of exactly three, written as two adjacent links with the links on
    ''' either side broken. Runs of four or more match no branch and give 0. So does a triple
    ''' sitting next to a separate pair; those layouts are matched by checkfilterSuccessiveTwoThree.
    ''' </summary>
    Public Function checkfilterSuccessiveThree(ByVal filterValue As String, _
                                               ByVal n1 As Short, _
                                               ByVal n2 As Short, _
                                               ByVal n3 As Short, _
                                               ByVal n4 As Short, _
                                               ByVal n5 As Short, _
                                               ByVal n6 As Short) As Boolean

        Dim checkflag As Boolean
        Dim count As Byte = 0

        If n1 + 1 = n2 And _
           n2 + 1 = n3 And _
           n3 + 1 <> n4 And _
           n4 + 1 <> n5 And _
           n5 + 1 <> n6 Then

            count = 1

        ElseIf n1 + 1 <> n2 And _
            n2 + 1 = n3 And _
            n3 + 1 = n4 And _
            n4 + 1 <> n5 And _
            n5 + 1 <> n6 Then

            count = 1

        ElseIf n1 + 1 <> n2 And _
            n2 + 1 <> n3 And _
            n3 + 1 = n4 And _
            n4 + 1 = n5 And _
            n5 + 1 <> n6 Then

            count = 1

        ElseIf n1 + 1 <> n2 And _
            n2 + 1 <> n3 And _
            n3 + 1 <> n4 And _
            n4 + 1 = n5 And _
            n5 + 1 = n6 Then

            count = 1

        ElseIf n1 + 1 = n2 And _
            n2 + 1 = n3 And _
            n3 + 1 <> n4 And _
            n4 + 1 = n5 And _
            n5 + 1 = n6 Then

            ' Two triples, as in 5, 6, 7, 20, 21, 22, is the only layout in which two runs of
            ' three fit into six numbers.
            count = 2

        End If

        ' Rejects when the count of isolated triples reaches filterValue; any value other than "1"
        ' or "2" keeps.
        If (filterValue = "2" And count >= 2) Or _
        (filterValue = "1" And count >= 1) Then

            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Detects one isolated pair together with one isolated triple, in either order. Numbering the
    ''' links from n1-n2 as 1, the six branches cover links {1,3,4}, {1,4,5}, {2,4,5}, {1,2,4},
    ''' {1,2,5} and {2,3,5}, with every other link broken. For 1, 2, 10, 11, 12, 30, links 1, 3 and
    ''' 4 hold and links 2 and 5 fail, so count is 1.
    ''' </summary>
    Public Function checkfilterSuccessiveTwoThree(ByVal filterValue As String, _
                                                  ByVal n1 As Short, _
                                                  ByVal n2 As Short, _
                                                  ByVal n3 As Short, _
                                                  ByVal n4 As Short, _
                                                  ByVal n5 As Short, _
                                                  ByVal n6 As Short) As Boolean

        Dim checkflag As Boolean
        Dim count As Byte = 0

        If n1 + 1 = n2 And _
           n2 + 1 <> n3 And _
           n3 + 1 = n4 And _
           n4 + 1 = n5 And _
           n5 + 1 <> n6 Then

            count = 1

        ElseIf n1 + 1 = n2 And _
            n2 + 1 <> n3 And _
            n3 + 1 <> n4 And _
            n4 + 1 = n5 And _
            n5 + 1 = n6 Then

            count = 1

        ElseIf n1 + 1 <> n2 And _
            n2 + 1 = n3 And _
            n3 + 1 <> n4 And _
            n4 + 1 = n5 And _
            n5 + 1 = n6 Then

            count = 1

        ElseIf n1 + 1 = n2 And _
            n2 + 1 = n3 And _
            n3 + 1 <> n4 And _
            n4 + 1 = n5 And _
            n5 + 1 <> n6 Then

            count = 1

        ElseIf n1 + 1 = n2 And _
            n2 + 1 = n3 And _
            n3 + 1 <> n4 And _
            n4 + 1 <> n5 And _
            n5 + 1 = n6 Then

            count = 1

        ElseIf n1 + 1 <> n2 And _
            n2 + 1 = n3 And _
            n3 + 1 = n4 And _
            n4 + 1 <> n5 And _
            n5 + 1 = n6 Then

            count = 1

        End If

        ' Only "1" can reject here.
        If (filterValue = "1" And count >= 1) Then

            checkflag = False
        Else

            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Under "1", rejects when any number's separateCount lies outside the inclusive range min to
    ''' max. With min 2 and max 10, a single number whose separateCount is 11 is enough to reject.
    ''' separateCount is called up to twice for each number.
    ''' </summary>
    Public Function checkfilterSeparate(ByVal filterValue As String, _
                                        ByVal n1 As Short, _
                                        ByVal n2 As Short, _
                                        ByVal n3 As Short, _
                                        ByVal n4 As Short, _
                                        ByVal n5 As Short, _
                                        ByVal n6 As Short, _
                                        ByVal min As Short, _
                                        ByVal max As Short) As Boolean

        Dim checkflag As Boolean
        ' Counts the numbers that fall out of range; only whether the total is above zero affects
        ' the result.
        Dim separateCheck As Short = 0

        If separateCount(n1) < min Or separateCount(n1) > max Then
            separateCheck += 1
        End If
        If separateCount(n2) < min Or separateCount(n2) > max Then
            separateCheck += 1
        End If
        If separateCount(n3) < min Or separateCount(n3) > max Then
            separateCheck += 1
        End If
        If separateCount(n4) < min Or separateCount(n4) > max Then
            separateCheck += 1
        End If
        If separateCount(n5) < min Or separateCount(n5) > max Then
            separateCheck += 1
        End If
        If separateCount(n6) < min Or separateCount(n6) > max Then
            separateCheck += 1
        End If

        If (filterValue = "1" And separateCheck > 0) Then
            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Splits the six numbers by whether their separateCount is at most mean or above it, so
    ''' smallerCheck plus largerCheck is always 6. It rejects when either side holds at least
    ''' filterValue numbers. With four numbers at or below mean, smallerCheck is 4 and largerCheck
    ''' is 2, so "4" rejects while "5" and "6" keep.
    ''' </summary>
    Public Function checkfilterDistribution(ByVal filterValue As String, _
                                            ByVal n1 As Short, _
                                            ByVal n2 As Short, _
                                            ByVal n3 As Short, _
                                            ByVal n4 As Short, _
                                            ByVal n5 As Short, _
                                            ByVal n6 As Short, _
                                            ByVal mean As Short) As Boolean

        Dim checkflag As Boolean
        ' Both counters start at 0, the Byte default.
        Dim largerCheck As Byte
        Dim smallerCheck As Byte

        If separateCount(n1) <= mean Then
            smallerCheck += 1
        End If
        If separateCount(n2) <= mean Then
            smallerCheck += 1
        End If
        If separateCount(n3) <= mean Then
            smallerCheck += 1
        End If
        If separateCount(n4) <= mean Then
            smallerCheck += 1
        End If
        If separateCount(n5) <= mean Then
            smallerCheck += 1
        End If
        If separateCount(n6) <= mean Then
            smallerCheck += 1
        End If

        If separateCount(n1) > mean Then
            largerCheck += 1
        End If
        If separateCount(n2) > mean Then
            largerCheck += 1
        End If
        If separateCount(n3) > mean Then
            largerCheck += 1
        End If
        If separateCount(n4) > mean Then
            largerCheck += 1
        End If
        If separateCount(n5) > mean Then
            largerCheck += 1
        End If
        If separateCount(n6) > mean Then
            largerCheck += 1
        End If

        ' Only "4", "5" and "6" are tested. Because the two sides always sum to 6, "4" rejects
        ' every split except 3 and 3.
        If (filterValue = "4" And (smallerCheck >= 4 Or largerCheck >= 4)) Or _
           (filterValue = "5" And (smallerCheck >= 5 Or largerCheck >= 5)) Or _
           (filterValue = "6" And (smallerCheck >= 6 Or largerCheck >= 6)) Then

            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Under "1", rejects any combination in which at least one number's separateCount equals the
    ''' form-level maxSep.
    ''' </summary>
    Public Function checkfilterSeparateMost(ByVal filterValue As String, _
                                            ByVal n1 As Short, _
                                            ByVal n2 As Short, _
                                            ByVal n3 As Short, _
                                            ByVal n4 As Short, _
                                            ByVal n5 As Short, _
                                            ByVal n6 As Short) As Boolean

        Dim checkflag As Boolean

        If (filterValue = "1" And (separateCount(n1) = maxSep Or _
            separateCount(n2) = maxSep Or _
            separateCount(n3) = maxSep Or _
            separateCount(n4) = maxSep Or _
            separateCount(n5) = maxSep Or _
            separateCount(n6) = maxSep)) Then

            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Under "1", rejects when the span n6 minus n1 equals any headTailArray entry in the window
    ''' from 156 - lastDrawCount + 1 to 156. With lastDrawCount 10 the window is indices 147 to 156,
    ''' exactly ten entries. With lastDrawCount 0 the loop never runs, so the combination is kept.
    ''' When lastDrawCount exceeds 157, the start index falls below 0.
    ''' </summary>
    Public Function checkfilterRepeatHeadTail(ByVal filterValue As String, _
                                                  ByVal n1 As Short, _
                                                  ByVal n6 As Short, _
                                                  ByVal lastDrawCount As Short) As Boolean

        Dim checkflag As Boolean
        Dim a As Short = 0
        ' The flag starts at 1, meaning no match; any match sets it to 0. The loop keeps scanning
        ' after a match, so only whether some entry matched affects the result.
        Dim repeatFlag As Byte = 1

        a = 156 - lastDrawCount + 1
        Do While a <= 156

            If (n6 - n1) = headTailArray(a) Then
                repeatFlag = 0
            End If

            a += 1

        Loop

        If filterValue = "1" And repeatFlag = 0 Then
            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Compares (n4 + n5 + n6) - (n1 + n2 + n3) with twoPartSumDiffArray over the same
    ''' lastDrawCount-entry window as the head-tail check. For 2, 5, 9, 20, 30, 40 the value is 90 -
    ''' 16 = 74.
    ''' </summary>
    Public Function checkfilterRepeat2PartSumDiff(ByVal filterValue As String, _
                                                  ByVal n1 As Short, _
                                                  ByVal n2 As Short, _
                                                  ByVal n3 As Short, _
                                                  ByVal n4 As Short, _
                                                  ByVal n5 As Short, _
                                                  ByVal n6 As Short, _
                                                  ByVal lastDrawCount As Short) As Boolean

        Dim checkflag As Boolean
        Dim a As Short = 0
        Dim repeatFlag As Byte = 1

        a = 156 - lastDrawCount + 1
        Do While a <= 156

            If ((((n4 + n5) + n6) - n1) - n2) - n3 = twoPartSumDiffArray(a) Then
                repeatFlag = 0
            End If

            a += 1

        Loop

        If filterValue = "1" And repeatFlag = 0 Then
            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Under "1", rejects when the total of the six numbers equals an entry in SumArray. The window
    ''' starts at 156 - lastDrawCount with no + 1, so it spans lastDrawCount + 1 entries. With
    ''' lastDrawCount 10 it checks indices 146 to 156, eleven entries, and with lastDrawCount 0 it
    ''' still checks index 156.
    ''' </summary>
    Public Function checkfilterRepeatSum(ByVal filterValue As String, _
                                         ByVal n1 As Short, _
                                         ByVal n2 As Short, _
                                         ByVal n3 As Short, _
                                         ByVal n4 As Short, _
                                         ByVal n5 As Short, _
                                         ByVal n6 As Short, _
                                         ByVal lastDrawCount As Short) As Boolean

        Dim checkflag As Boolean
        Dim a As Short = 0
        Dim repeatFlag As Byte = 1

        a = 156 - lastDrawCount
        Do While a <= 156

            If (((n1 + n2) + n3) + n4) + n5 + n6 = SumArray(a) Then
                repeatFlag = 0
            End If

            a += 1

        Loop

        If filterValue = "1" And repeatFlag = 0 Then
            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Compares only the last digit of the total with SumLastDigitArray, over the same
    ''' lastDrawCount + 1 entry window as the sum check. A total of 137 gives 7, and Mod on a
    ''' non-negative total keeps the digit in 0 to 9.
    ''' </summary>
    Public Function checkfilterRepeatSumLastDigit(ByVal filterValue As String, _
                                                  ByVal n1 As Short, _
                                                  ByVal n2 As Short, _
                                                  ByVal n3 As Short, _
                                                  ByVal n4 As Short, _
                                                  ByVal n5 As Short, _
                                                  ByVal n6 As Short, _
                                                  ByVal lastDrawCount As Short) As Boolean

        Dim checkflag As Boolean
        Dim a As Short = 0
        Dim repeatFlag As Byte = 1

        a = 156 - lastDrawCount
        Do While a <= 156

            If ((((n1 + n2) + n3) + n4) + n5 + n6) Mod 10 = SumLastDigitArray(a) Then
                repeatFlag = 0
            End If

            a += 1

        Loop

        If filterValue = "1" And repeatFlag = 0 Then
            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Adds the gaps inside the pairs (n1, n2), (n3, n4) and (n5, n6). Under "1", it rejects when
    ''' that total lies outside min to max inclusive. For 3, 7, 12, 15, 30, 41 the total is 4 + 3 +
    ''' 11 = 18.
    ''' </summary>
    Public Function checkfilterThreePartDiffSum(ByVal filterValue As String, _
                                                ByVal n1 As Short, _
                                                ByVal n2 As Short, _
                                                ByVal n3 As Short, _
                                                ByVal n4 As Short, _
                                                ByVal n5 As Short, _
                                                ByVal n6 As Short, _
                                                ByVal min As Short, _
                                                ByVal max As Short) As Boolean

        Dim checkflag As Boolean
        Dim a As Short

        a = (((n2 - n1) + (n4 - n3)) + (n6 - n5))

        If (filterValue = "1" And (a < min Or a > max)) Then
            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Computes the same pair-gap total as checkfilterThreePartDiffSum. Under "1", it rejects when
    ''' the total matches any threePartDiffSumArray entry in the lastDrawCount + 1 entry window
    ''' ending at 156.
    ''' </summary>
    Public Function checkfilterRepeatThreePartDiffSum(ByVal filterValue As String, _
                                                      ByVal n1 As Short, _
                                                      ByVal n2 As Short, _
                                                      ByVal n3 As Short, _
                                                      ByVal n4 As Short, _
                                                      ByVal n5 As Short, _
                                                      ByVal n6 As Short, _
                                                      ByVal lastDrawCount As Short) As Boolean

        Dim checkflag As Boolean
        Dim a As Short = 0
        Dim repeatFlag As Byte = 1

        a = 156 - lastDrawCount
        Do While a <= 156

            If (((n2 - n1) + (n4 - n3)) + (n6 - n5)) = threePartDiffSumArray(a) Then
                repeatFlag = 0
            End If

            a += 1

        Loop

        If filterValue = "1" And repeatFlag = 0 Then
            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Under "1", rejects when any of the six numbers equals a specialArray entry in the window
    ''' from 156 - lastDrawCount to 156, which is lastDrawCount + 1 entries.
    ''' </summary>
    Public Function checkfilterRepeatSpecial(ByVal filterValue As String, _
                                             ByVal n1 As Short, _
                                             ByVal n2 As Short, _
                                             ByVal n3 As Short, _
                                             ByVal n4 As Short, _
                                             ByVal n5 As Short, _
                                             ByVal n6 As Short, _
                                             ByVal lastDrawCount As Short) As Boolean

        Dim checkflag As Boolean
        Dim i As Short
        Dim repeatFlag As Byte

        i = 156 - lastDrawCount
        repeatFlag = 1

        Do While i <= 156
            If n1 = specialArray(i) Or n2 = specialArray(i) Or n3 = specialArray(i) Or n4 = specialArray(i) Or n5 = specialArray(i) Or n6 = specialArray(i) Then
                repeatFlag = 0
            End If
            i += 1
        Loop

        If filterValue = "1" And repeatFlag = 0 Then
            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Records whether the combination contains nextDrawMonth and whether it contains nextDrawDay.
    ''' Under "1" it then rejects according to type: "BOTH" needs both flags, "MONTH" needs the
    ''' month and "DAY" needs the day. Any other type or filterValue keeps.
    ''' </summary>
    Public Function checkfilterNextDrawDate(ByVal filterValue As String, _
                                            ByVal n1 As Short, _
                                            ByVal n2 As Short, _
                                            ByVal n3 As Short, _
                                            ByVal n4 As Short, _
                                            ByVal n5 As Short, _
                                            ByVal n6 As Short, _
                                            ByVal type As String) As Boolean

        Dim checkflag As Boolean
        Dim monthFlag As Boolean = False
        Dim dayFlag As Boolean = False

        ' Because of the ElseIf, a number equal to both the month and the day sets only monthFlag,
        ' so one number never raises both flags.
        If n1 = nextDrawMonth Then
            monthFlag = True
        ElseIf n1 = nextDrawDay Then
            dayFlag = True
        End If
        If n2 = nextDrawMonth Then
            monthFlag = True
        ElseIf n2 = nextDrawDay Then
            dayFlag = True
        End If
        If n3 = nextDrawMonth Then
            monthFlag = True
        ElseIf n3 = nextDrawDay Then
            dayFlag = True
        End If
        If n4 = nextDrawMonth Then
            monthFlag = True
        ElseIf n4 = nextDrawDay Then
            dayFlag = True
        End If
        If n5 = nextDrawMonth Then
            monthFlag = True
        ElseIf n5 = nextDrawDay Then
            dayFlag = True
        End If
        If n6 = nextDrawMonth Then
            monthFlag = True
        ElseIf n6 = nextDrawDay Then
            dayFlag = True
        End If

        If filterValue = "1" And type = "BOTH" And monthFlag And dayFlag Then
            checkflag = False
        ElseIf filterValue = "1" And type = "MONTH" And monthFlag Then
            checkflag = False
        ElseIf filterValue = "1" And type = "DAY" And (dayFlag Or (monthFlag And nextDrawMonth = nextDrawDay)) Then
            checkflag = False
        Else
            checkflag = True
        End If

        Return checkflag
    End Function

    ''' <summary>
    ''' Counts how many of the six numbers SideNumber reports True for, passing y and d through
    ''' unchanged. Flags f0 to f6 then act as the allowed counts, and the combination is rejected
    ''' when the flag for its count is False. With a count of 2, it is rejected if f2 is False and
    ''' kept if f2 is True, whatever the other flags hold.
    ''' </summary>
    Public Function checkfilterSideNumberCount(ByVal y As Short, ByVal d As Short, _
                                               ByVal f0 As Boolean, ByVal f1 As Boolean, ByVal f2 As Boolean, ByVal f3 As Boolean, ByVal f4 As Boolean, ByVal f5 As Boolean, ByVal f6 As Boolean, _
                                               ByVal n1 As Short, ByVal n2 As Short, ByVal n3 As Short, ByVal n4 As Short, ByVal n5 As Short, ByVal n6 As Short) As Boolean
        Dim checkFlag As Boolean
        Dim count As Short = 0

        If SideNumber(y, d, n1) Then
            count += 1
        End If
        If SideNumber(y, d, n2) Then
            count += 1
        End If
        If SideNumber(y, d, n3) Then
            count += 1
        End If
        If SideNumber(y, d, n4) Then
            count += 1
        End If
        If SideNumber(y, d, n5) Then
            count += 1
        End If
        If SideNumber(y, d, n6) Then
            count += 1
        End If

        ' count is always between 0 and 6, so exactly one of the flags decides the result.
        If (Not f0 And count = 0) Or (Not f1 And count = 1) Or (Not f2 And count = 2) Or (Not f3 And count = 3) Or (Not f4 And count = 4) Or (Not f5 And count = 5) Or (Not f6 And count = 6) Then
            checkFlag = False
        Else
            checkFlag = True
        End If

        Return checkFlag
    End Function
#End Region


    ''' <summary>
    ''' Shows the paging controls for the main result box, with the total page count n in the label.
    ''' It also shortens rtbResult from 218 to 202 pixels, a 16-pixel difference that hidePageButton
    ''' restores.
    ''' </summary>
    Private Sub showPageButton(ByVal n As Long)
        lblPage.Text = "全 " & n & " 頁"
        lblPage.Visible = True
        txtPage.Visible = True
        btnNextPage.Visible = True
        btnPreviousPage.Visible = True
        btnPageMin.Visible = True
        btnPageMax.Visible = True

        rtbResult.Height = 202
        ' Lets pending window messages run, so the visibility and size changes are repainted
        ' before the caller continues.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reverses showPageButton and also empties txtPage, so no old page number is left when the
    ''' controls are shown again.
    ''' </summary>
    Private Sub hidePageButton()
        lblPage.Visible = False
        txtPage.Visible = False
        txtPage.Text = ""
        btnNextPage.Visible = False
        btnPreviousPage.Visible = False
        btnPageMin.Visible = False
        btnPageMax.Visible = False

        rtbResult.Height = 218
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Does the same as showPageButton for the check result area: rtbCheckResult drops from 256 to
    ''' 240 pixels, again 16 pixels, to make room for the controls.
    ''' </summary>
    Private Sub showCheckPageButton(ByVal n As Long)
        lblCheckPage.Text = "全 " & n & " 頁"
        lblCheckPage.Visible = True
        txtCheckPage.Visible = True
        btnNextCheckPage.Visible = True
        btnPreviousCheckPage.Visible = True
        btnCheckPageMin.Visible = True
        btnCheckPageMax.Visible = True

        rtbCheckResult.Height = 240
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Hides the check-area paging controls, clears txtCheckPage and restores rtbCheckResult to 256
    ''' pixels.
    ''' </summary>
    Private Sub hideCheckPageButton()
        lblCheckPage.Visible = False
        txtCheckPage.Visible = False
        txtCheckPage.Text = ""
        btnNextCheckPage.Visible = False
        btnPreviousCheckPage.Visible = False
        btnCheckPageMin.Visible = False
        btnCheckPageMax.Visible = False

        rtbCheckResult.Height = 256
        Application.DoEvents()
    End Sub
End Class
