Partial Public Class Combination02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills rows 1 to 70 of ResultGenArray with a fixed pattern. Each row is one ticket, and
    ''' columns 1 to 6 hold its six numbers. Each number is copied from Result at a fixed index
    ''' between 1 and 25, and Result(0) is never read. The pattern depends only on positions in
    ''' Result, never on the values, so the same Result always gives the same 70 tickets. Reordering
    ''' Result changes which numbers share a ticket. When editing the pattern, keep every index
    ''' within 1 to 25 and every column within 1 to 6, or the read or write goes out of bounds.
    ''' </summary>
    Public Sub showText25_3(ByVal tickets As Int16)

        ' ReDim takes upper bounds, so this makes rows 0 to tickets + 1 and columns 0 to 7.
        ' Without Preserve, any earlier tickets are discarded, and every cell starts at the
        ' element type's default. The writes below reach row 70, so tickets must be at least 69 or
        ' a later assignment throws IndexOutOfRangeException. With tickets = 70 the rows run 0 to
        ' 71, and row 0, row 71, column 0 and column 7 keep their defaults here. Int16 plus the
        ' Integer literal 1 is evaluated as Integer, so the bound itself cannot overflow Int16.
        ReDim Frm1.ResultGenArray(tickets + 1, 8 - 1)

        ' Within every row the six indices rise strictly, so no row repeats a position. If Result
        ' holds 25 distinct numbers in ascending order, each ticket is six distinct numbers
        ' already in ascending order. Rows are ordered by their first index, then by the following
        ' ones. Rows 1 to 16 all start with Result(1).
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' Each assignment reads one position of Result and stores it in one cell of the ticket.
        ' With Result(1) to Result(25) holding 1 to 25, row 1 becomes 1, 2, 4, 8, 14, 23, so its
        ' positions are spaced 1, 2, 4, 6 and 9 apart.
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(14)
        ' Result(23) is the highest index read so far. If Result is an array whose upper bound
        ' lies between 14 and 22, IndexOutOfRangeException is raised here. By then ReDim has
        ' already cleared ResultGenArray and row 1 columns 1 to 5 are written, so the caller is
        ' left with a partial first ticket and no older data.
        Frm1.ResultGenArray(1, 6) = Frm1.Result(23)

        ' With Result holding ten times each position, 10 at position 1 up to 250 at position 25,
        ' this ticket reads 10, 20, 100, 110, 200, 220. Rows 1 and 2 are the only rows holding
        ' both Result(1) and Result(2), since rows 3 to 16 take their second number from position
        ' 3 or higher.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(22)

        ' Rows 1 and 3 both read Result(1), Result(4) and Result(14). Positions are shared across
        ' many rows. Editing one index here changes only this ticket, but a change to the value
        ' stored at a position in Result changes every ticket that reads that position.
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(20)

        ' Rows 4 and 5 share four positions, 1, 3, 23 and 24, and differ only in columns 3 and 4.
        ' There row 4 reads 11 and 15, and row 5 reads 19 and 22.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(24)

        ' Row 6 spaces its positions 3, 3, 5, 6 and 4 apart, ending at 22. Because the indices
        ' rise along every row, column 1 always holds the lowest position a ticket uses and column
        ' 6 the highest.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(22)

        ' Row 7 uses no position above 16, so its whole ticket comes from Result(1) to Result(16).
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(24)
        ' Row 8 column 6 is the first read of Result(25), the highest index the method uses. An
        ' array with upper bound 24 fails here, leaving rows 1 to 7 complete and row 8 holding
        ' only columns 1 to 5, while every later row keeps its default.
        Frm1.ResultGenArray(8, 6) = Frm1.Result(25)

        ' Rows 9 and 10 open with the same three positions, 1, 5 and 6, and then diverge, 9, 14,
        ' 22 against 11, 19, 21.
        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(19)

        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(19)

        Frm1.ResultGenArray(13, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(19)

        ' Rows 14 and 15 share positions 1, 8, 17 and 25. With Result holding 1 to 25 they read 1,
        ' 8, 11, 17, 22, 25 and 1, 8, 15, 17, 19, 25.
        Frm1.ResultGenArray(14, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(15, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(25)

        ' Row 16 is the last row to read Result(1). Every later row starts at position 2 or higher
        ' and rises from there, so Result(1) appears in column 1 of 16 tickets and nowhere else.
        Frm1.ResultGenArray(16, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(21)

        ' Rows 17 to 31 start with Result(2), which is never paired again with Result(1) as a
        ' leading pair after row 2.
        Frm1.ResultGenArray(17, 1) = Frm1.Result(2)
        ' From here to row 70, no row reads Result(1). Rows 17, 18 and 20 all hold positions 2, 3
        ' and 25.
        Frm1.ResultGenArray(17, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(18, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(19, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(20, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(21, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(20)

        ' Rows 21 and 22 share positions 2, 4 and 10. Row 21 continues with 11, 15, 20 and row 22
        ' with 17, 19, 22.
        Frm1.ResultGenArray(22, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(23, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(24, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(25, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(26, 1) = Frm1.Result(2)
        ' Row 26 ends with the three highest positions, 23, 24 and 25, so with Result ascending
        ' this ticket holds the three largest numbers.
        Frm1.ResultGenArray(26, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(27, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(28, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(29, 1) = Frm1.Result(2)
        ' Rows 28 and 29 share positions 2, 8, 14 and 23, but a shared position need not sit in
        ' the same column. Result(14) is column 4 of row 28 and column 3 of row 29, so code that
        ' compares tickets column by column would miss the overlap.
        Frm1.ResultGenArray(29, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(30, 1) = Frm1.Result(2)
        ' Row 30 is made of two runs of neighbouring positions, 9 and 10, then 19, 20 and 21,
        ' after its leading Result(2).
        Frm1.ResultGenArray(30, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(31, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(20)

        ' Rows 32 to 41 start with Result(3).
        Frm1.ResultGenArray(32, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(32, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(32, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(33, 1) = Frm1.Result(3)
        ' Row 33 reads positions 3, 5, 8, 9, 10 and 12. Its highest index, 12, is the lowest last
        ' column of any row, so with Result ascending this ticket draws only on the smaller half
        ' of the numbers.
        Frm1.ResultGenArray(33, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(33, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(33, 6) = Frm1.Result(12)

        Frm1.ResultGenArray(34, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(34, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(34, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(35, 1) = Frm1.Result(3)
        ' Rows 35, 36 and 37 all hold positions 3 and 8. Rows 36 and 37 also share position 10.
        Frm1.ResultGenArray(35, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(35, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(35, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(35, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(35, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(36, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(36, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(36, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(36, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(36, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(36, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(37, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(37, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(37, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(37, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(37, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(37, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(38, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(38, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(38, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(38, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(38, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(38, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(39, 1) = Frm1.Result(3)
        ' Rows 39 and 41 share four positions, 3, 14, 17 and 20. Row 41 swaps row 39's 11 and 19
        ' for 15 and 22.
        Frm1.ResultGenArray(39, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(39, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(39, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(39, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(39, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(40, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(40, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(40, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(40, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(40, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(40, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(41, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(41, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(41, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(41, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(41, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(41, 6) = Frm1.Result(22)

        ' Rows 42 to 50 start with Result(4).
        Frm1.ResultGenArray(42, 1) = Frm1.Result(4)
        ' Rows 42, 43 and 44 all open with positions 4 and 5. Rows 42 and 44 also both end on
        ' position 22.
        Frm1.ResultGenArray(42, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(42, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(42, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(42, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(42, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(43, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(43, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(43, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(43, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(43, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(43, 6) = Frm1.Result(19)

        Frm1.ResultGenArray(44, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(44, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(44, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(44, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(44, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(44, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(45, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(45, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(45, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(45, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(45, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(45, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(46, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(46, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(46, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(46, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(46, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(46, 6) = Frm1.Result(19)

        Frm1.ResultGenArray(47, 1) = Frm1.Result(4)
        ' Row 47 reads 4, 7, 9, 13, 14, 18. With Result = 10, 20, ..., 250 that gives 40, 70, 90,
        ' 130, 140, 180.
        Frm1.ResultGenArray(47, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(47, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(47, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(47, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(47, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(48, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(48, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(48, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(48, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(48, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(48, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(49, 1) = Frm1.Result(4)
        ' Rows 48 and 49 share positions 4, 8 and 25 at the same columns, 1, 2 and 6, and differ
        ' in the three middle columns.
        Frm1.ResultGenArray(49, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(49, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(49, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(49, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(49, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(50, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(50, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(50, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(50, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(50, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(50, 6) = Frm1.Result(22)

        ' Rows 51 to 55 start with Result(5).
        Frm1.ResultGenArray(51, 1) = Frm1.Result(5)
        ' Row 51 pairs three neighbouring low positions, 5, 6 and 7, with the two highest, 24 and
        ' 25.
        Frm1.ResultGenArray(51, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(51, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(51, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(51, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(51, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(52, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(52, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(52, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(52, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(52, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(52, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(53, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(53, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(53, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(53, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(53, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(53, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(54, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(54, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(54, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(54, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(54, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(54, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(55, 1) = Frm1.Result(5)
        ' Row 55 is the last row to read Result(5), since rows 56 to 70 start at position 6 or
        ' higher.
        Frm1.ResultGenArray(55, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(55, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(55, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(55, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(55, 6) = Frm1.Result(21)

        ' Rows 56 to 59 start with Result(6).
        Frm1.ResultGenArray(56, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(56, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(56, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(56, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(56, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(56, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(57, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(57, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(57, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(57, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(57, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(57, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(58, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(58, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(58, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(58, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(58, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(58, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(59, 1) = Frm1.Result(6)
        ' Row 59 is the last row to read Result(6). With Result holding 1 to 25 it gives 6, 13,
        ' 18, 20, 23, 25.
        Frm1.ResultGenArray(59, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(59, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(59, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(59, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(59, 6) = Frm1.Result(25)

        ' Rows 60 and 61 start with Result(7).
        Frm1.ResultGenArray(60, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(60, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(60, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(60, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(60, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(60, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(61, 1) = Frm1.Result(7)
        ' Row 61 is the last row to read Result(7), since rows 62 to 70 start at position 8 or
        ' higher.
        Frm1.ResultGenArray(61, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(61, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(61, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(61, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(61, 6) = Frm1.Result(25)

        ' Rows 62 to 64 start with Result(8). No row starts with Result(9), so Result(9) only ever
        ' appears further along in a ticket.
        Frm1.ResultGenArray(62, 1) = Frm1.Result(8)
        ' Result(9) sits in column 2 here, as it does in row 60. With Result ascending, this
        ' ticket is 8, 9, 17, 18, 21, 25 when Result holds 1 to 25.
        Frm1.ResultGenArray(62, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(62, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(62, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(62, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(62, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(63, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(63, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(63, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(63, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(63, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(63, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(64, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(64, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(64, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(64, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(64, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(64, 6) = Frm1.Result(24)

        ' Rows 65 to 68 start with Result(10).
        Frm1.ResultGenArray(65, 1) = Frm1.Result(10)
        ' Rows 65, 67 and 68 all end with positions 24 and 25, so with Result ascending each of
        ' them holds the two largest numbers.
        Frm1.ResultGenArray(65, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(65, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(65, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(65, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(65, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(66, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(66, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(66, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(66, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(66, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(66, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(67, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(67, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(67, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(67, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(67, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(67, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(68, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(68, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(68, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(68, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(68, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(68, 6) = Frm1.Result(25)

        ' Row 69 takes six consecutive positions, 11 to 16. It is one of only two rows that start
        ' past Result(10).
        Frm1.ResultGenArray(69, 1) = Frm1.Result(11)
        ' With Result holding 1 to 25, row 69 is 11, 12, 13, 14, 15, 16, the only ticket whose six
        ' positions are all consecutive.
        Frm1.ResultGenArray(69, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(69, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(69, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(69, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(69, 6) = Frm1.Result(16)

        ' Row 70 is the last row written. Any row after it up to tickets + 1 keeps the default
        ' value from the ReDim above.
        Frm1.ResultGenArray(70, 1) = Frm1.Result(12)
        ' Row 70 shares positions 12, 13 and 16 with row 69. With tickets = 68 the upper row bound
        ' is 69, so row 70's first write fails, leaving rows 1 to 69 complete and no row 70.
        Frm1.ResultGenArray(70, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(70, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(70, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(70, 5) = Frm1.Result(21)
        ' The method returns nothing and reports no count, so callers see the 70 tickets only by
        ' reading ResultGenArray after it returns.
        Frm1.ResultGenArray(70, 6) = Frm1.Result(22)


    End Sub

End Class
