' Builds fixed sets of six-value rows from twelve values already held in Frm1.Result and writes
' them into the shared two-dimensional array Frm1.ResultGenArray. Each of the five methods first
' reallocates that array from its tickets argument. It then copies a hard-coded selection of
' Result positions 1 to 12 into rows numbered from 1, using columns 1 to 6. The methods differ
' only in how many rows they write (2, 6, 6, 14 and 15) and in which positions each row takes.
' Result must be filled before any of them runs, and ResultGenArray must be read before the next
' call, which discards its contents.
Partial Public Class Combination01
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes two rows that split the twelve Result positions between them, with row 1 taking
    ''' positions 1, 2, 7, 8, 9 and 12.
    ''' </summary>
    Public Sub showText12_1(ByVal tickets As Short)
        ' ReDim without Preserve drops whatever the array held and sets bounds 0 to tickets + 1
        ' and 0 to 7, so row 0 and columns 0 and 7 are never written here. The number of rows
        ' written is fixed, and tickets only sizes the array. Here tickets must be at least 1:
        ' with tickets = 0 the upper bound is 1, and writing row 2 raises
        ' IndexOutOfRangeException. Rows beyond those written keep the element type's default
        ' value.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Values are copied, not positions, so each cell holds whatever Result contains at call
        ' time. Result needs an upper bound of at least 12.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(12)
        ' Row 2 takes exactly the six positions row 1 leaves out, so the two rows together cover 1
        ' to 12 with no repeats.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(11)


    End Sub


    ''' <summary>
    ''' Writes six rows in which each of the twelve positions appears exactly three times (6 rows ×
    ''' 6 slots = 36 = 12 × 3). Within each row the positions rise from left to right.
    ''' </summary>
    Public Sub showText12_2(ByVal tickets As Short)
        ' Rows 1 to 6 are written, so tickets must be at least 5. For example, tickets = 3 gives
        ' an upper bound of 4, and the write to row 5 throws after rows 1 to 4 are already filled.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Each group of six assignments fills one row in columns 1 to 6. A row left with fewer
        ' assignments keeps a default value in the missing column.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(12)


    End Sub


    ''' <summary>
    ''' Has the same shape as showText12_2: six rows, with every position appearing exactly three
    ''' times. The selection differs, though; for example, row 1 here takes positions 1, 2, 3, 8, 9
    ''' and 12 instead of 1, 5, 8, 10, 11 and 12.
    ''' </summary>
    Public Sub showText12_3(ByVal tickets As Short)
        ' Row 6 is the last one written, so tickets must be at least 5, as in showText12_2.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(10)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(12)


    End Sub


    ''' <summary>
    ''' Writes fourteen rows, spreading 84 slots so that each of the twelve positions appears
    ''' exactly seven times. Rows 1 to 7 all start with position 1, rows 8 to 11 with position 2,
    ''' rows 12 and 13 with position 3, and row 14 with position 5.
    ''' </summary>
    Public Sub showText12_4(ByVal tickets As Short)
        ' Row 14 is the last row written, so tickets must be at least 13. With tickets = 13 the
        ' upper bound is exactly 14, and no spare rows remain.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Moving a position from one row to another breaks the seven-per-position balance. For
        ' example, replacing position 11 with 12 in row 1 would give position 12 eight appearances
        ' and leave position 11 with six.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(10)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(11)
        ' Row 7 is the last row that starts with position 1, which appears in rows 1 to 7 and in
        ' no later row.
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(10, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(11, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(13, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(14, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(12)

    End Sub


    ''' <summary>
    ''' Writes fifteen rows. Ninety slots cannot divide into equal counts for the twelve positions,
    ''' and the counts do differ: positions 1 and 2 appear seven times each, while position 3
    ''' appears eight times. As in the other methods, each row lists its positions in ascending
    ''' order.
    ''' </summary>
    Public Sub showText12_5(ByVal tickets As Short)
        ' Needs tickets of at least 14 so that row 15 falls within the upper bound of tickets + 1.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Rows 1 to 7 all start with position 1, rows 8 to 11 with position 2, rows 12 and 13 with
        ' position 3, and rows 14 and 15 with position 4.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(10)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(10, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(11, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(10)
        Frm1.ResultGenArray(13, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(14, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(12)
        ' This is the final row. If tickets is below 14, the exception is raised here after rows 1
        ' to 14 have already been written, which leaves the array partly filled.
        Frm1.ResultGenArray(15, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(12)

    End Sub



End Class
