Partial Public Class Combination02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the 22-ticket pattern into rows 1 to 22, each ticket taking six of the entries
    ''' Result(1) to Result(25). Result needs an upper bound of at least 25, and every value it
    ''' holds must fit in a Byte. No ticket repeats an index, so if the 25 Result values are
    ''' distinct, each ticket holds six distinct numbers.
    ''' </summary>
    Public Sub showText25_1(ByVal tickets As Short)
        ' The bounds given are upper bounds, so this makes rows 0 to tickets + 1 and columns 0 to
        ' 7. For example, tickets = 22 gives 24 rows by 8 columns, and row 23 stays 0. The last
        ' row written is 22, so a tickets value below 21 throws IndexOutOfRangeException partway
        ' through and leaves a partly filled table. Row 0, columns 0 and 7, and any row above the
        ' pattern stay 0. A new array replaces the old table instead of clearing it.
        Frm1.ResultGenArray = New Byte(tickets + 1, 7) {}
        ' Rows 1 to 9, 18 and 20 use only indices 1, 2, 5, 7, 10, 12, 13, 14, 17, 18 and 25. Those
        ' 11 tickets give 66 slots, and each of the 11 indices fills exactly six of them.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' Index 1 fills rows 1 to 6, and each of the other ten first-group indices joins it in
        ' exactly three of those six tickets. For example, index 2 joins it in rows 1, 2 and 3,
        ' and index 25 in rows 1, 3 and 6.
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(25)

        ' Row 2 shares exactly three indices with row 1: 1, 2 and 10. So when the Result values
        ' are distinct, these two tickets have three numbers in common.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(14)
        ' Rows 1 to 3, with rows 7 to 9, are the six tickets that hold index 2. Sorting by index
        ' list puts every ticket with index 1 ahead of them.
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(25)

        ' Within a row, columns 1 to 6 take the ticket's indices in rising order, here from
        ' Result(1) in column 1 to Result(18) in column 6. The order is that of the indices, not
        ' of the values Result holds at them.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(18)

        ' Changing one index in a first-group row upsets the six-per-index count. For example,
        ' replacing 17 by 25 here would leave index 17 in five tickets and put index 25 in seven.
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(17)

        ' Row 6 is the last ticket holding index 1. It shares 1, 13 and 14 with row 2 and 12, 14
        ' and 18 with row 9.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(25)

        ' Rows 7 to 9 hold index 2 but not index 1. They finish index 2's six tickets, begun in
        ' rows 1 to 3.
        Frm1.ResultGenArray(7, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(18)

        ' Row 8 shares 5, 14 and 17 with row 4, so the three-index overlap also holds between
        ' tickets that lack index 1 and index 2 respectively.
        Frm1.ResultGenArray(8, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(25)

        ' Row 9 ends the run of first-group rows. The other two first-group tickets come only at
        ' rows 18 and 20.
        Frm1.ResultGenArray(9, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(18)

        ' Rows 10 to 17, 19, 21 and 22 use only the other 14 indices, so no ticket mixes the two
        ' groups. Rows are sorted in ascending order of their index lists, which is why rows 18
        ' and 20 fall back into the first group.
        Frm1.ResultGenArray(10, 1) = Frm1.Result(3)
        ' The second group spreads 14 indices over 66 slots, so the counts cannot be equal.
        ' Indices 4, 6, 19 and 22 appear in four tickets each and the other ten in five each,
        ' giving 16 + 50 = 66.
        Frm1.ResultGenArray(10, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(22)

        ' Overlaps in this group are not fixed at three. Row 11 shares four indices (8, 15, 16 and
        ' 20) with row 22, while row 13 shares three (3, 9 and 11) with row 14.
        Frm1.ResultGenArray(11, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(20)

        ' Row 12 shares 8, 21, 23 and 24 with row 21.
        Frm1.ResultGenArray(12, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(13, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(24)

        ' Index 3 appears only in rows 10 to 14, five tickets, which is why the first five
        ' second-group rows all start with it.
        Frm1.ResultGenArray(14, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(23)

        ' Rows 10, 15 and 16 each hold all four of the indices 4, 6, 19 and 22. So three of the
        ' four appearances of each of those indices fall in these three rows.
        Frm1.ResultGenArray(15, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(16, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(24)

        ' Row 17 is the fourth and last ticket with index 4. It shares 15, 20, 21 and 23 with row
        ' 19.
        Frm1.ResultGenArray(17, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(23)

        ' This row and row 20 belong to the first group of 11 indices, even though they sit among
        ' second-group rows.
        Frm1.ResultGenArray(18, 1) = Frm1.Result(5)
        ' Row 18 shares 5, 10 and 25 with row 1, and 7, 10 and 25 with row 20. This matches the
        ' three-index overlap of the rows above.
        Frm1.ResultGenArray(18, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(25)

        ' Row 19 is the fourth and last ticket for index 6 and for index 19. The other three for
        ' each are rows 10, 15 and 16.
        Frm1.ResultGenArray(19, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(23)

        ' Row 20 completes the six tickets of indices 7, 10, 13, 17, 18 and 25. It shares 7, 10
        ' and 13 with row 2 and 10, 13 and 17 with row 5.
        Frm1.ResultGenArray(20, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(25)

        ' Rows 21 and 22 are the last second-group tickets, and both start with index 8. Index 8
        ' then reaches five tickets: rows 11, 12, 15, 21 and 22.
        Frm1.ResultGenArray(21, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(24)

        ' Once this row is written, every index from 1 to 25 appears in at least four tickets.
        ' Result(0) is never read by this method.
        Frm1.ResultGenArray(22, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(24)

    End Sub

    ''' <summary>
    ''' Writes the 36-ticket pattern into rows 1 to 36, with the same Result and Byte preconditions
    ''' as showText25_1. It splits the 25 indices into different groups, so a given index can sit in
    ''' the small group in one pattern and the large group in the other. For example, index 7 is in
    ''' the small group of showText25_1 but in the large group here.
    ''' </summary>
    Public Sub showText25_2(ByVal tickets As Short)
        ' The last row written here is 36, so tickets must be at least 35, against 21 for the
        ' 22-ticket pattern. Smaller values throw IndexOutOfRangeException after the earlier rows
        ' have already been written.
        Frm1.ResultGenArray = New Byte(tickets + 1, 7) {}
        ' Rows 1 to 11 use only indices 1, 2, 3, 5, 6, 8, 9, 10, 13, 16 and 18. As in the other
        ' pattern, these 11 tickets give 66 slots and each of the 11 indices appears in exactly
        ' six tickets.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' As in the 22-ticket pattern, index 1 fills rows 1 to 6, and each other small-group index
        ' joins it in exactly three of them. For example, index 3 joins it in rows 1, 2 and 4, and
        ' index 18 in rows 2, 5 and 6.
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(16)

        ' Six indices (1, 2, 5, 10, 13 and 18) are in the small group of both patterns. Each of
        ' them reaches six tickets whichever method runs.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(18)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(13)

        ' Row 4 shares 5, 8 and 10 with row 9.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(18)

        ' From row 7 on, no small-group ticket holds index 1. Rows 7 to 9 complete index 2's six
        ' tickets.
        Frm1.ResultGenArray(7, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(8, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(9, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(18)

        ' Rows 10 and 11 hold index 3 without index 2. They bring index 3 to six tickets, after
        ' rows 1, 2, 4 and 7.
        Frm1.ResultGenArray(10, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(18)

        ' Row 11 ends the small group. It shares 3, 6 and 9 with row 10, and it is the sixth
        ' ticket for indices 6, 8, 9, 10 and 16.
        Frm1.ResultGenArray(11, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(16)

        ' Rows 12 to 36 use only the remaining 14 indices, so 25 of the 36 tickets go to this
        ' group and none of them mixes the two. Rows stay in ascending order of their index lists,
        ' and within each ticket the indices rise from column 1 to column 6.
        Frm1.ResultGenArray(12, 1) = Frm1.Result(4)
        ' The large group spreads 14 indices over 150 slots. Indices 11 and 22 appear in 13
        ' tickets each, indices 7, 17, 23 and 24 in 11 each, and the other eight in 10 each: 26 +
        ' 44 + 80 = 150.
        Frm1.ResultGenArray(12, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(24)

        ' Rows 12 to 21 are the ten tickets that hold index 4, and the first four of them (rows 12
        ' to 15) also hold index 7.
        Frm1.ResultGenArray(13, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(14, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(15, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(25)

        ' Indices 11 and 22 always appear together. Each of the 13 tickets holding one also holds
        ' the other, starting with rows 12 and 16, so editing either index alone breaks that
        ' pairing.
        Frm1.ResultGenArray(16, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(17, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(18, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(19, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(20, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(21, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(25)

        ' Rows 22 to 28 hold index 7 without index 4. With rows 12 to 15, they make up index 7's
        ' 11 tickets.
        Frm1.ResultGenArray(22, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(23, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(24, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(25, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(26, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(27, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(28, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(25)

        ' Rows 29 to 33 hold index 11 but neither 4 nor 7, and all five also hold 22.
        Frm1.ResultGenArray(29, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(30, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(30, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(31, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(32, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(32, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(32, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(33, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(33, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(33, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(33, 6) = Frm1.Result(22)

        ' Row 34 is the tenth and last ticket holding index 12, and the only large-group ticket
        ' that starts with it.
        Frm1.ResultGenArray(34, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(34, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(34, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(23)

        ' Rows 35 and 36 are the only large-group tickets with none of the indices 4, 7, 11 or 12.
        ' This is why sorting by index list places them last.
        Frm1.ResultGenArray(35, 1) = Frm1.Result(14)
        Frm1.ResultGenArray(35, 2) = Frm1.Result(20)
        Frm1.ResultGenArray(35, 3) = Frm1.Result(21)
        Frm1.ResultGenArray(35, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(35, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(35, 6) = Frm1.Result(25)

        ' Row 36 is the last row written, so with tickets = 36 the array holds rows 0 to 37.
        Frm1.ResultGenArray(36, 1) = Frm1.Result(15)
        Frm1.ResultGenArray(36, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(36, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(36, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(36, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(36, 6) = Frm1.Result(24)

    End Sub
End Class
