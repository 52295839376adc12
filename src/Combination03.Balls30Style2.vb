Partial Public Class Combination03
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes a fixed pattern of 62 six-number tickets into Frm1.ResultGenArray, built from
    ''' Result(1) to Result(30). Result(0) is never read, so Result needs an upper bound of at least
    ''' 30. The positions are hard-coded, so the tickets depend only on the order of Result, not on
    ''' the values in it. No value is checked, sorted or de-duplicated. Two equal picks in Result
    ''' both appear in any ticket that uses both positions. The tickets argument only sizes the
    ''' table; it does not choose how many rows are filled.
    ''' </summary>
    Public Sub showText30_2(ByVal tickets As Short)

        ' ReDim without Preserve drops whatever the table held and resets every cell to its
        ' default value. Upper bounds are inclusive, so tickets = 61 gives rows 0 to 62, the
        ' smallest size that holds the last row written below. Any smaller value makes the row 62
        ' writes throw IndexOutOfRangeException, after rows 1 to 61 are already filled. With
        ' tickets = 62, rows 0 and 63 and columns 0 and 7 keep their defaults; only rows 1 to 62,
        ' columns 1 to 6 are set.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)


        ' Every row uses columns 1 to 6 with Result positions in strictly ascending order, so each
        ' ticket takes six different positions. Rows are listed in ascending order of their
        ' position lists, compared first position first. Inserting a pattern row therefore
        ' renumbers every row after it and raises the minimum tickets value needed by the ReDim
        ' above.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' The column index is the place within the ticket, and the Result index is the pattern
        ' position. If Result(k) held k, row 1 would read 1, 3, 4, 10, 12, 14. Positions rise
        ' along every row, so an ascending Result gives ascending values in each ticket, and an
        ' unsorted Result gives unsorted tickets.
        Frm1.ResultGenArray(1, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(14)


        ' Rows 1 to 4 all hold positions 1 and 3, so those two values share four tickets. Each
        ' cell reads Result on its own, so changing a position here changes only this ticket.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(26)


        ' Rows 2 and 3 both start 1, 3, 8 and first differ in column 4. Row 3 comes after row 2
        ' because 10 is greater than 9 there, and that is the comparison the row order follows.
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(28)


        ' Positions 3, 25, 28 and 29 appear together in exactly four tickets: rows 4, 25, 31 and
        ' 32. Changing one of those positions in only some of these rows breaks that grouping.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(29)


        ' Rows 5 and 6 share four positions: 1, 4, 10 and 12. They differ only in 8 against 9 and
        ' 29 against 23, so with distinct Result values those two tickets have four values in
        ' common.
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(29)


        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(23)


        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(25)


        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(28)


        ' Row 9 starts the Result(1) rows whose second position is 8 or higher, after every row
        ' that pairs 1 with 3 or 4. Under the row order a new ticket starting 1, 8 belongs in this
        ' stretch, and every row after it is renumbered.
        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(25)


        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(29)


        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(29)


        ' Row 12 is the last of the twelve rows that hold Result(1). Position 1 is the lowest, and
        ' the rows are in ascending order, so Result(1) is read only in column 1 of rows 1 to 12.
        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(26)


        ' First row drawn from the second half of the positions. Rows 13 to 24 all start with
        ' Result(2), just as rows 1 to 12 all start with Result(1) from the first half.
        Frm1.ResultGenArray(13, 1) = Frm1.Result(2)
        ' The fifteen positions 2, 5, 6, 7, 11, 13, 17, 18, 19, 20, 21, 22, 24, 27 and 30 form the
        ' second group. No row takes positions from both groups, so a value from one group never
        ' shares a ticket with a value from the other.
        Frm1.ResultGenArray(13, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(24)


        Frm1.ResultGenArray(14, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(24)
        ' This is the first read of Result(30), the highest index the method touches. If Result
        ' stops at index 29, this read throws IndexOutOfRangeException. By then rows 1 to 13 and
        ' columns 1 to 5 of row 14 are already written, leaving a part-filled table.
        Frm1.ResultGenArray(14, 6) = Frm1.Result(30)


        ' Rows 14 to 17 all hold positions 2, 5, 24 and 30 and differ only in columns 3 and 4.
        ' Column 3 reads 7, 11, 13 and 17 in turn, and that keeps these four rows in ascending
        ' order.
        Frm1.ResultGenArray(15, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(30)


        Frm1.ResultGenArray(16, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(30)


        Frm1.ResultGenArray(17, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(30)


        ' Row 18 starts the Result(2), Result(6) rows. They follow every Result(2), Result(5) row
        ' because column 2 decides the order once column 1 ties.
        Frm1.ResultGenArray(18, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(30)


        Frm1.ResultGenArray(19, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(22)


        Frm1.ResultGenArray(20, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(27)


        Frm1.ResultGenArray(21, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(27)


        Frm1.ResultGenArray(22, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(20)


        Frm1.ResultGenArray(23, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(21)


        ' Row 24 closes the Result(2) block. Result(2), like Result(1), is read in exactly twelve
        ' rows, all in column 1.
        Frm1.ResultGenArray(24, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(30)


        ' Back to the first half. Rows 25 to 36 start with Result(3) or Result(4), and the first
        ' half is not used again until row 53.
        Frm1.ResultGenArray(25, 1) = Frm1.Result(3)
        ' Rows 25 to 27 keep Result(3) and Result(4) together. Counting rows 1 to 4 and 25 to 32,
        ' position 3 appears in twelve tickets.
        Frm1.ResultGenArray(25, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(29)


        Frm1.ResultGenArray(26, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(28)


        Frm1.ResultGenArray(27, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(26)


        Frm1.ResultGenArray(28, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(15)


        Frm1.ResultGenArray(29, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(29)


        Frm1.ResultGenArray(30, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(30, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(26)


        ' Rows 30 and 31 share 3, 12 and 14 and split at column 4, where 16 is less than 25. That
        ' comparison is what places row 30 first.
        Frm1.ResultGenArray(31, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(29)


        Frm1.ResultGenArray(32, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(32, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(25)
        Frm1.ResultGenArray(32, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(29)


        ' Row 33 is the first row starting with Result(4), after every Result(3) row. Position 4
        ' appears in twelve rows: 1, 5 to 8, 25 to 27 and 33 to 36.
        Frm1.ResultGenArray(33, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(33, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(33, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(33, 6) = Frm1.Result(29)


        Frm1.ResultGenArray(34, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(34, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(34, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(29)


        Frm1.ResultGenArray(35, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(35, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(35, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(35, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(35, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(35, 6) = Frm1.Result(26)


        Frm1.ResultGenArray(36, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(36, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(36, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(36, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(36, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(36, 6) = Frm1.Result(28)


        ' Second half again. Rows 37 to 52 start with Result(5), Result(6) or Result(7), none of
        ' which is Result(2), because every ticket pairing Result(2) with a second-half position
        ' was already written in rows 13 to 24.
        Frm1.ResultGenArray(37, 1) = Frm1.Result(5)
        ' Rows 37 to 52 are sixteen rows, more than either twelve-row block before them. With rows
        ' 13 to 24 and 60 to 62 they give the second group 31 rows. That equals the first group's
        ' rows 1 to 12, 25 to 36 and 53 to 59.
        Frm1.ResultGenArray(37, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(37, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(37, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(37, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(37, 6) = Frm1.Result(22)


        Frm1.ResultGenArray(38, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(38, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(38, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(38, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(38, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(38, 6) = Frm1.Result(30)


        Frm1.ResultGenArray(39, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(39, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(39, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(39, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(39, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(39, 6) = Frm1.Result(22)


        ' Every row keeps its positions strictly ascending and drawn from one group. A repeated
        ' position would put one Result value twice in a ticket. A position from the other group
        ' would break the split that all the other rows keep.
        Frm1.ResultGenArray(40, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(40, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(40, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(40, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(40, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(40, 6) = Frm1.Result(19)


        Frm1.ResultGenArray(41, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(41, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(41, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(41, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(41, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(41, 6) = Frm1.Result(27)


        Frm1.ResultGenArray(42, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(42, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(42, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(42, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(42, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(42, 6) = Frm1.Result(27)


        Frm1.ResultGenArray(43, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(43, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(43, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(43, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(43, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(43, 6) = Frm1.Result(30)


        ' Rows 44 to 49 all contain position 22. The two groups have 31 × 6 = 186 cells each over
        ' 15 positions, an average of 12.4, so some positions must appear 13 times. Position 22 is
        ' one of them: rows 13, 18 to 20, 37 to 39 and 44 to 49.
        Frm1.ResultGenArray(44, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(44, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(44, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(44, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(44, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(44, 6) = Frm1.Result(24)


        Frm1.ResultGenArray(45, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(45, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(45, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(45, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(45, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(45, 6) = Frm1.Result(27)


        Frm1.ResultGenArray(46, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(46, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(46, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(46, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(46, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(46, 6) = Frm1.Result(22)


        Frm1.ResultGenArray(47, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(47, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(47, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(47, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(47, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(47, 6) = Frm1.Result(27)


        Frm1.ResultGenArray(48, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(48, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(48, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(48, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(48, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(48, 6) = Frm1.Result(30)


        Frm1.ResultGenArray(49, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(49, 2) = Frm1.Result(19)
        Frm1.ResultGenArray(49, 3) = Frm1.Result(21)
        Frm1.ResultGenArray(49, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(49, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(49, 6) = Frm1.Result(30)


        ' Rows 50 to 52 start with Result(7), and row 53 moves on to Result(8). Because one
        ' ascending order covers all rows, first-group and second-group blocks alternate as column
        ' 1 grows instead of being kept apart by group.
        Frm1.ResultGenArray(50, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(50, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(50, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(50, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(50, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(50, 6) = Frm1.Result(30)


        Frm1.ResultGenArray(51, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(51, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(51, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(51, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(51, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(51, 6) = Frm1.Result(27)


        Frm1.ResultGenArray(52, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(52, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(52, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(52, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(52, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(52, 6) = Frm1.Result(30)


        ' Last first-half rows, 53 to 59. They start with Result(8), Result(9) or Result(10),
        ' after every row that starts with a lower first-half position.
        Frm1.ResultGenArray(53, 1) = Frm1.Result(8)
        ' Row 53 and row 28 share positions 8, 9, 14 and 15. Row 53 adds 10 and 23, and row 28
        ' adds 3 and 12. Editing one of these rows leaves the other untouched.
        Frm1.ResultGenArray(53, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(53, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(53, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(53, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(53, 6) = Frm1.Result(23)


        Frm1.ResultGenArray(54, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(54, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(54, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(54, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(54, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(54, 6) = Frm1.Result(28)


        Frm1.ResultGenArray(55, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(55, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(55, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(55, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(55, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(55, 6) = Frm1.Result(26)


        Frm1.ResultGenArray(56, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(56, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(56, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(56, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(56, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(56, 6) = Frm1.Result(28)


        ' Rows 57 to 59 start with Result(9) or Result(10), the highest first-group positions used
        ' in column 1. A ticket starting higher in that group would have to be placed after row
        ' 59.
        Frm1.ResultGenArray(57, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(57, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(57, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(57, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(57, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(57, 6) = Frm1.Result(28)


        Frm1.ResultGenArray(58, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(58, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(58, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(58, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(58, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(58, 6) = Frm1.Result(29)


        Frm1.ResultGenArray(59, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(59, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(59, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(59, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(59, 5) = Frm1.Result(28)
        ' This is the last read of Result(29) and of any first-group position. Rows 60 to 62 use
        ' only second-group positions.
        Frm1.ResultGenArray(59, 6) = Frm1.Result(29)


        ' Last second-half rows, 60 to 62. They start with Result(11) or Result(17).
        Frm1.ResultGenArray(60, 1) = Frm1.Result(11)
        ' Rows 60 and 61 share positions 11, 13, 18 and 19. Row 60 comes first because column 3
        ' holds 17 there and 18 in row 61.
        Frm1.ResultGenArray(60, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(60, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(60, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(60, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(60, 6) = Frm1.Result(30)


        Frm1.ResultGenArray(61, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(61, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(61, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(61, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(61, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(61, 6) = Frm1.Result(27)


        ' Highest row the method writes. Its index, 62, is why tickets must be at least 61 for the
        ' ReDim above.
        Frm1.ResultGenArray(62, 1) = Frm1.Result(17)
        ' Row 62 is the only row starting with Result(17). It takes positions 17 to 21 in a run,
        ' plus 24. No index above 30 is read anywhere, so extra elements in Result are ignored.
        Frm1.ResultGenArray(62, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(62, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(62, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(62, 5) = Frm1.Result(21)
        ' The method returns right after this write, with no sort, count or check of the table.
        ' The ReDim at the top throws the old table away, so every call rebuilds all 62 rows from
        ' whatever Result holds at that moment, whatever tickets was.
        Frm1.ResultGenArray(62, 6) = Frm1.Result(24)


    End Sub

End Class
