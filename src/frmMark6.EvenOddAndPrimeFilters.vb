' Screens a combination of six Int16 numbers against pattern filters. Each function takes a
' threshold string and returns False when the combination shows its pattern at or above that
' threshold, and True otherwise. The functions share no state and can be called in any order,
' because each one looks only at its own arguments. The threshold is matched as exact text, so a
' value that no branch names, such as "7" or " 3", fails every test and yields True. The two chain
' checks accept "2" to "6", the parity count accepts "4" to "6", and the prime count accepts "1"
' to "6".
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form


#Region " Even Odd "
    ''' <summary>
    ''' Looks for a chain of filterValue numbers that step up by exactly 2, picked from the six
    ''' arguments in left-to-right order. The chosen positions need not be adjacent, but each later
    ''' position must hold the larger value. Example with "3": 1, 3, 8, 10, 20, 30 has 1 and 3 but
    ''' no 5, and 8 and 10 but no 12, so it returns True. With "2", the pair 1, 3 is already enough
    ''' to return False.
    ''' </summary>
    Public Function checkfilterEvenOdd(ByVal filterValue As String, ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16) As Boolean

        ' VB evaluates And before Or, so each line is one self-contained alternative: a filter
        ' value plus one choice of positions. The lines cover every such choice: 15 for length 2,
        ' 20 for length 3, 15 for length 4, 6 for length 5 and 1 for length 6. Each choice is
        ' anchored on its lowest chosen position, and 2, 4, 6 and so on are added to that
        ' position's value. And and Or do not short-circuit, so every comparison runs even after a
        ' match. A longer chain contains shorter ones, so "3" also rejects any chain of four.
        If filterValue = "6" And (n1 + 2) = n2 And (n1 + 4) = n3 And (n1 + 6) = n4 And (n1 + 8) = n5 And (n1 + 10) = n6 _
        Or filterValue = "5" And (n1 + 2) = n2 And (n1 + 4) = n3 And (n1 + 6) = n4 And (n1 + 8) = n5 _
        Or filterValue = "5" And (n1 + 2) = n2 And (n1 + 4) = n3 And (n1 + 6) = n4 And (n1 + 8) = n6 _
        Or filterValue = "5" And (n1 + 2) = n2 And (n1 + 4) = n3 And (n1 + 6) = n5 And (n1 + 8) = n6 _
        Or filterValue = "5" And (n1 + 2) = n2 And (n1 + 4) = n4 And (n1 + 6) = n5 And (n1 + 8) = n6 _
        Or filterValue = "5" And (n1 + 2) = n3 And (n1 + 4) = n4 And (n1 + 6) = n5 And (n1 + 8) = n6 _
        Or filterValue = "5" And (n2 + 2) = n3 And (n2 + 4) = n4 And (n2 + 6) = n5 And (n2 + 8) = n6 _
        Or filterValue = "4" And (n1 + 2) = n2 And (n1 + 4) = n3 And (n1 + 6) = n4 _
        Or filterValue = "4" And (n1 + 2) = n2 And (n1 + 4) = n3 And (n1 + 6) = n5 _
        Or filterValue = "4" And (n1 + 2) = n2 And (n1 + 4) = n3 And (n1 + 6) = n6 _
        Or filterValue = "4" And (n1 + 2) = n2 And (n1 + 4) = n4 And (n1 + 6) = n5 _
        Or filterValue = "4" And (n1 + 2) = n2 And (n1 + 4) = n4 And (n1 + 6) = n6 _
        Or filterValue = "4" And (n1 + 2) = n2 And (n1 + 4) = n5 And (n1 + 6) = n6 _
        Or filterValue = "4" And (n1 + 2) = n3 And (n1 + 4) = n4 And (n1 + 6) = n5 _
        Or filterValue = "4" And (n1 + 2) = n3 And (n1 + 4) = n4 And (n1 + 6) = n6 _
        Or filterValue = "4" And (n1 + 2) = n3 And (n1 + 4) = n5 And (n1 + 6) = n6 _
        Or filterValue = "4" And (n1 + 2) = n4 And (n1 + 4) = n5 And (n1 + 6) = n6 _
        Or filterValue = "4" And (n2 + 2) = n3 And (n2 + 4) = n4 And (n2 + 6) = n5 _
        Or filterValue = "4" And (n2 + 2) = n3 And (n2 + 4) = n4 And (n2 + 6) = n6 _
        Or filterValue = "4" And (n2 + 2) = n3 And (n2 + 4) = n5 And (n2 + 6) = n6 _
        Or filterValue = "4" And (n2 + 2) = n4 And (n2 + 4) = n5 And (n2 + 6) = n6 _
        Or filterValue = "4" And (n3 + 2) = n4 And (n3 + 4) = n5 And (n3 + 6) = n6 _
        Or filterValue = "3" And (n1 + 2) = n2 And (n1 + 4) = n3 _
        Or filterValue = "3" And (n1 + 2) = n2 And (n1 + 4) = n4 _
        Or filterValue = "3" And (n1 + 2) = n2 And (n1 + 4) = n5 _
        Or filterValue = "3" And (n1 + 2) = n2 And (n1 + 4) = n6 _
        Or filterValue = "3" And (n1 + 2) = n3 And (n1 + 4) = n4 _
        Or filterValue = "3" And (n1 + 2) = n3 And (n1 + 4) = n5 _
        Or filterValue = "3" And (n1 + 2) = n3 And (n1 + 4) = n6 _
        Or filterValue = "3" And (n1 + 2) = n4 And (n1 + 4) = n5 _
        Or filterValue = "3" And (n1 + 2) = n4 And (n1 + 4) = n6 _
        Or filterValue = "3" And (n1 + 2) = n5 And (n1 + 4) = n6 _
        Or filterValue = "3" And (n2 + 2) = n3 And (n2 + 4) = n4 _
        Or filterValue = "3" And (n2 + 2) = n3 And (n2 + 4) = n5 _
        Or filterValue = "3" And (n2 + 2) = n3 And (n2 + 4) = n6 _
        Or filterValue = "3" And (n2 + 2) = n4 And (n2 + 4) = n5 _
        Or filterValue = "3" And (n2 + 2) = n4 And (n2 + 4) = n6 _
        Or filterValue = "3" And (n2 + 2) = n5 And (n2 + 4) = n6 _
        Or filterValue = "3" And (n3 + 2) = n4 And (n3 + 4) = n5 _
        Or filterValue = "3" And (n3 + 2) = n4 And (n3 + 4) = n6 _
        Or filterValue = "3" And (n3 + 2) = n5 And (n3 + 4) = n6 _
        Or filterValue = "3" And (n4 + 2) = n5 And (n4 + 4) = n6 _
        Or filterValue = "2" And (n1 + 2) = n2 _
        Or filterValue = "2" And (n1 + 2) = n3 _
        Or filterValue = "2" And (n1 + 2) = n4 _
        Or filterValue = "2" And (n1 + 2) = n5 Or filterValue = "2" And (n1 + 2) = n6 _
        Or filterValue = "2" And (n2 + 2) = n3 _
        Or filterValue = "2" And (n2 + 2) = n4 _
        Or filterValue = "2" And (n2 + 2) = n5 Or filterValue = "2" And (n2 + 2) = n6 _
        Or filterValue = "2" And (n3 + 2) = n4 _
        Or filterValue = "2" And (n3 + 2) = n5 _
        Or filterValue = "2" And (n3 + 2) = n6 _
        Or filterValue = "2" And (n4 + 2) = n5 _
        Or filterValue = "2" And (n4 + 2) = n6 _
        Or filterValue = "2" And (n5 + 2) = n6 Then
            ' Any matching alternative means the combination contains a chain of the requested
            ' length.
            Return False
        End If

        ' Reached when there is no chain of the requested length. It is also reached for "1" or
        ' any unlisted filter value, since none of the alternatives test those.
        Return True

    End Function
#End Region
#Region " Multiple "
    ''' <summary>
    ''' Uses the same position layout as checkfilterEvenOdd, but the chain is k, 2k, 3k and so on:
    ''' the values at the chosen later positions must equal the anchor value times 2, 3, 4 and
    ''' upward. Example with "3": 4, 9, 8, 12, 30, 40 matches 4 at n1, 8 at n3 and 12 at n4, so it
    ''' returns False. With "2", any later value exactly double an earlier one is enough, such as 7
    ''' followed later by 14.
    ''' </summary>
    Public Function checkfilterMultiple(ByVal filterValue As String, ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16) As Boolean

        ' And again binds tighter than Or, giving one alternative per choice of positions. A zero
        ' anchor only matches later zeros, because every multiple of 0 is 0.
        If filterValue = "6" And (n1 * 2) = n2 And (n1 * 3) = n3 And (n1 * 4) = n4 And (n1 * 5) = n5 And (n1 * 6) = n6 _
        Or filterValue = "5" And (n1 * 2) = n2 And (n1 * 3) = n3 And (n1 * 4) = n4 And (n1 * 5) = n5 _
        Or filterValue = "5" And (n1 * 2) = n2 And (n1 * 3) = n3 And (n1 * 4) = n4 And (n1 * 5) = n6 _
        Or filterValue = "5" And (n1 * 2) = n2 And (n1 * 3) = n3 And (n1 * 4) = n5 And (n1 * 5) = n6 _
        Or filterValue = "5" And (n1 * 2) = n2 And (n1 * 3) = n4 And (n1 * 4) = n5 And (n1 * 5) = n6 _
        Or filterValue = "5" And (n1 * 2) = n3 And (n1 * 3) = n4 And (n1 * 4) = n5 And (n1 * 5) = n6 _
        Or filterValue = "5" And (n2 * 2) = n3 And (n2 * 3) = n4 And (n2 * 4) = n5 And (n2 * 5) = n6 _
        Or filterValue = "4" And (n1 * 2) = n2 And (n1 * 3) = n3 And (n1 * 4) = n4 _
        Or filterValue = "4" And (n1 * 2) = n2 And (n1 * 3) = n3 And (n1 * 4) = n5 _
        Or filterValue = "4" And (n1 * 2) = n2 And (n1 * 3) = n3 And (n1 * 4) = n6 _
        Or filterValue = "4" And (n1 * 2) = n2 And (n1 * 3) = n4 And (n1 * 4) = n5 _
        Or filterValue = "4" And (n1 * 2) = n2 And (n1 * 3) = n4 And (n1 * 4) = n6 _
        Or filterValue = "4" And (n1 * 2) = n2 And (n1 * 3) = n5 And (n1 * 4) = n6 _
        Or filterValue = "4" And (n1 * 2) = n3 And (n1 * 3) = n4 And (n1 * 4) = n5 _
        Or filterValue = "4" And (n1 * 2) = n3 And (n1 * 3) = n4 And (n1 * 4) = n6 _
        Or filterValue = "4" And (n1 * 2) = n3 And (n1 * 3) = n5 And (n1 * 4) = n6 _
        Or filterValue = "4" And (n1 * 2) = n4 And (n1 * 3) = n5 And (n1 * 4) = n6 _
        Or filterValue = "4" And (n2 * 2) = n3 And (n2 * 3) = n4 And (n2 * 4) = n5 _
        Or filterValue = "4" And (n2 * 2) = n3 And (n2 * 3) = n4 And (n2 * 4) = n6 _
        Or filterValue = "4" And (n2 * 2) = n3 And (n2 * 3) = n5 And (n2 * 4) = n6 _
        Or filterValue = "4" And (n2 * 2) = n4 And (n2 * 3) = n5 And (n2 * 4) = n6 _
        Or filterValue = "4" And (n3 * 2) = n4 And (n3 * 3) = n5 And (n3 * 4) = n6 _
        Or filterValue = "3" And (n1 * 2) = n2 And (n1 * 3) = n3 _
        Or filterValue = "3" And (n1 * 2) = n2 And (n1 * 3) = n4 _
        Or filterValue = "3" And (n1 * 2) = n2 And (n1 * 3) = n5 _
        Or filterValue = "3" And (n1 * 2) = n2 And (n1 * 3) = n6 _
        Or filterValue = "3" And (n1 * 2) = n3 And (n1 * 3) = n4 _
        Or filterValue = "3" And (n1 * 2) = n3 And (n1 * 3) = n5 _
        Or filterValue = "3" And (n1 * 2) = n3 And (n1 * 3) = n6 _
        Or filterValue = "3" And (n1 * 2) = n4 And (n1 * 3) = n5 _
        Or filterValue = "3" And (n1 * 2) = n4 And (n1 * 3) = n6 _
        Or filterValue = "3" And (n1 * 2) = n5 And (n1 * 3) = n6 _
        Or filterValue = "3" And (n2 * 2) = n3 And (n2 * 3) = n4 _
        Or filterValue = "3" And (n2 * 2) = n3 And (n2 * 3) = n5 _
        Or filterValue = "3" And (n2 * 2) = n3 And (n2 * 3) = n6 _
        Or filterValue = "3" And (n2 * 2) = n4 And (n2 * 3) = n5 _
        Or filterValue = "3" And (n2 * 2) = n4 And (n2 * 3) = n6 _
        Or filterValue = "3" And (n2 * 2) = n5 And (n2 * 3) = n6 _
        Or filterValue = "3" And (n3 * 2) = n4 And (n3 * 3) = n5 _
        Or filterValue = "3" And (n3 * 2) = n4 And (n3 * 3) = n6 _
        Or filterValue = "3" And (n3 * 2) = n5 And (n3 * 3) = n6 _
        Or filterValue = "3" And (n4 * 2) = n5 And (n4 * 3) = n6 _
        Or filterValue = "2" And (n1 * 2) = n2 _
        Or filterValue = "2" And (n1 * 2) = n3 _
        Or filterValue = "2" And (n1 * 2) = n4 _
        Or filterValue = "2" And (n1 * 2) = n5 Or filterValue = "2" And (n1 * 2) = n6 _
        Or filterValue = "2" And (n2 * 2) = n3 _
        Or filterValue = "2" And (n2 * 2) = n4 _
        Or filterValue = "2" And (n2 * 2) = n5 Or filterValue = "2" And (n2 * 2) = n6 _
        Or filterValue = "2" And (n3 * 2) = n4 _
        Or filterValue = "2" And (n3 * 2) = n5 _
        Or filterValue = "2" And (n3 * 2) = n6 _
        Or filterValue = "2" And (n4 * 2) = n5 _
        Or filterValue = "2" And (n4 * 2) = n6 _
        Or filterValue = "2" And (n5 * 2) = n6 Then
            Return False
        End If

        ' Also the result for "1" and for any filter value the alternatives do not name.
        Return True

    End Function
#End Region
#Region " Even Odd Consecutive "
    ''' <summary>
    ''' Counts how many of the six values are even and how many are odd, and returns False when
    ''' either count reaches the threshold. Example: 2, 4, 6, 8, 11, 13 gives four even and two odd,
    ''' so "4" returns False and "5" returns True.
    ''' </summary>
    Public Function checkfilterEvenOddCount(ByVal filterValue As String, ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16) As Boolean
        Dim even As Int16 = 0
        Dim odd As Int16 = 0

        ' VB's Mod keeps the sign of the dividend, so a negative odd value gives -1. That value
        ' matches neither case and is counted as neither even nor odd, so the two counts then add
        ' up to less than six.
        Select Case n1 Mod 2
            Case 0
                even += 1
            Case 1
                odd += 1
        End Select
        Select Case n2 Mod 2
            Case 0
                even += 1
            Case 1
                odd += 1
        End Select
        Select Case n3 Mod 2
            Case 0
                even += 1
            Case 1
                odd += 1
        End Select
        Select Case n4 Mod 2
            Case 0
                even += 1
            Case 1
                odd += 1
        End Select
        Select Case n5 Mod 2
            Case 0
                even += 1
            Case 1
                odd += 1
        End Select
        Select Case n6 Mod 2
            Case 0
                even += 1
            Case 1
                odd += 1
        End Select

        ' The counts total at most six, so only one of them can reach four or more. "6" needs all
        ' six values to share a parity. "1" to "3" are not tested here, so those filter values
        ' always lead to True.
        If (filterValue = "6" And (even = 6 Or odd = 6) _
        Or filterValue = "5" And (even >= 5 Or odd >= 5) _
        Or filterValue = "4" And (even >= 4 Or odd >= 4)) Then
            Return False
        End If

        Return True
    End Function
#End Region
#Region " Prime Number Count "
    ''' <summary>
    ''' Counts how many arguments are primes and returns False when that count reaches the
    ''' threshold. Example: 2, 3, 10, 17, 20, 40 holds three primes, so "3" returns False and "4"
    ''' returns True.
    ''' </summary>
    Public Function checkfilterPrimeCount(ByVal filterValue As String, ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16) As Boolean
        ' Running prime count, from 0 to 6.
        Dim p As Int16 = 0

        ' The first case lists the non-primes from 0 to 49 and does nothing; the second lists the
        ' primes below 50 and adds one. A value outside both lists, such as a negative or anything
        ' from 50 up, matches no case and is not counted, even a prime like 53.
        Select Case n1
            Case 0, 1, 4, 6, 8, 9, 10, 12, 14, 15, 16, 18, 20, 21, 22, 24, 25, 26, 27, 28, 30, 32, 33, 34, 35, 36, 38, 39, 40, 42, 44, 45, 46, 48, 49
            Case 2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47
                p += 1
        End Select
        Select Case n2
            Case 0, 1, 4, 6, 8, 9, 10, 12, 14, 15, 16, 18, 20, 21, 22, 24, 25, 26, 27, 28, 30, 32, 33, 34, 35, 36, 38, 39, 40, 42, 44, 45, 46, 48, 49
            Case 2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47
                p += 1
        End Select
        Select Case n3
            Case 0, 1, 4, 6, 8, 9, 10, 12, 14, 15, 16, 18, 20, 21, 22, 24, 25, 26, 27, 28, 30, 32, 33, 34, 35, 36, 38, 39, 40, 42, 44, 45, 46, 48, 49
            Case 2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47
                p += 1
        End Select
        Select Case n4
            Case 0, 1, 4, 6, 8, 9, 10, 12, 14, 15, 16, 18, 20, 21, 22, 24, 25, 26, 27, 28, 30, 32, 33, 34, 35, 36, 38, 39, 40, 42, 44, 45, 46, 48, 49
            Case 2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47
                p += 1
        End Select
        Select Case n5
            Case 0, 1, 4, 6, 8, 9, 10, 12, 14, 15, 16, 18, 20, 21, 22, 24, 25, 26, 27, 28, 30, 32, 33, 34, 35, 36, 38, 39, 40, 42, 44, 45, 46, 48, 49
            Case 2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47
                p += 1
        End Select
        Select Case n6
            Case 0, 1, 4, 6, 8, 9, 10, 12, 14, 15, 16, 18, 20, 21, 22, 24, 25, 26, 27, 28, 30, 32, 33, 34, 35, 36, 38, 39, 40, 42, 44, 45, 46, 48, 49
            Case 2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47
                p += 1
        End Select

        ' Each threshold accepts any count at or above it, so a combination with four primes
        ' returns False under "1" through "4". A filter value outside "1" to "6" never matches, so
        ' it returns True.
        If (filterValue = "6" And p = 6) _
            Or (filterValue = "5" And p >= 5) _
            Or (filterValue = "4" And p >= 4) _
            Or (filterValue = "3" And p >= 3) _
            Or (filterValue = "2" And p >= 2) _
            Or (filterValue = "1" And p >= 1) Then
            Return False
        End If

        Return True

    End Function
#End Region

End Class
