Partial Public Class Combination03
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the shared ticket table with a fixed set of 124 six-number tickets taken from
    ''' positions 1 to 30 of Frm1.Result. The pattern never changes between calls, and the argument
    ''' only sets the table's size. Row r of Frm1.ResultGenArray, for r from 1 to 124, becomes one
    ''' ticket, with its numbers in columns 1 to 6. Readers of the table should therefore walk rows
    ''' 1 to 124 and columns 1 to 6 only.
    ''' </summary>
    Public Sub showText30_3(ByVal tickets As Short)
        ' ReDim without Preserve puts a brand-new array in Frm1.ResultGenArray on every call.
        ' Nothing from an earlier run carries over, and any other variable still pointing at the
        ' old array keeps the old tickets. With tickets = 124 the bounds are (125, 7), so 126 rows
        ' by 8 columns gives 1008 elements. Only 744 of them (124 × 6) are filled. Row 0, row 125,
        ' column 0 and column 7 are never written by this method. Adding 1 to the Short is done in
        ' Integer arithmetic, so it cannot overflow even at 32767.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)


        ' Frm1.Result is read at positions 1 to 30 and never at 0. It must already hold at least
        ' 31 elements when this runs, or the first out-of-range read throws. Every position from 1
        ' to 30 is used by at least one ticket, so all thirty choices take part. Across the 744
        ' filled cells each position appears 24.8 times on average, but the spread is uneven. A
        ' position's count is set by this hand-written pattern, not computed.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' Column c of each row gets the row's c-th position in ascending order. Row 1 reads
        ' positions 1, 2, 3, 12, 19 and 27. If Result is sorted low to high, column 1 therefore
        ' holds the smallest of the thirty values, this column the second smallest, and column 6
        ' the 27th smallest. Every row in the table is read the same way.
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(12)
        ' Position 19 also appears in rows 3, 4 and 5. Four of the first five tickets therefore
        ' hold positions 1, 2 and 19 together, and row 2 is the only one of the five without 19.
        Frm1.ResultGenArray(1, 5) = Frm1.Result(19)
        ' Rows 1, 4 and 5 share four positions: 1, 2, 19 and 27. They differ only in the other
        ' two: 3 and 12 in this row, 16 and 28 in row 4, and 22 and 30 in row 5. Editing one of
        ' the shared four here changes how far this ticket overlaps the other two.
        Frm1.ResultGenArray(1, 6) = Frm1.Result(27)

        ' Within every row the six positions are strictly ascending. Each ticket therefore keeps
        ' the order of Frm1.Result. If Result is sorted low to high, every ticket's columns 1 to 6
        ' also read low to high with no extra sort. When changing a position, keep the six in
        ' ascending order, or that property is lost for this row.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1) 'COMBO 1256 (+3)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        ' Rows 2 and 3 share positions 1, 2, 4 and 21. The two tickets differ only in positions 13
        ' and 27 in this row against 19 and 20 in row 3, so they match on four of their six picks.
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(27)

        ' No row repeats a position. Each ticket holds six different numbers only as long as the
        ' 30 values in Frm1.Result are themselves distinct. Nothing in this method checks that, so
        ' duplicated choices pass straight into the tickets. Changing one position on its own can
        ' also bring in a repeat within the row, so check all six together.
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1) 'COMBO 1245 (+3)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4)
        ' Row 3 ends with positions 19, 20 and 21. Among rows 1 to 24 it is the only row whose
        ' last three columns come from three neighbouring positions. If Result is sorted, those
        ' are three consecutive values from the middle of the list.
        Frm1.ResultGenArray(3, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(21)

        ' Rows 1 to 5 are the only rows that hold both position 1 and position 2. Because rows
        ' ascend, a row starting at position 1 can hold position 2 only in column 2, and rows 6 to
        ' 24 have position 3 or higher there. Position 2 therefore appears only in rows 1 to 5 and
        ' 25 to 44, 25 rows in all.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1) 'COMBO 1245 (+3)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(5, 1) = Frm1.Result(1) 'COMBO 1245 (+3)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(27)
        ' This is the first read of Result(30), the highest index the method uses. If Result's
        ' upper bound were 29, rows 1 to 4 and columns 1 to 5 of row 5 would already be written
        ' when this line throws. Column 6 of row 5 would then keep the default value left by
        ' ReDim.
        Frm1.ResultGenArray(5, 6) = Frm1.Result(30)

        ' The whole table is in strict lexicographic order of positions. Rows sort by column 1,
        ' ties by column 2, then column 3 and so on. Here column 2 steps from 2 to 3, and across
        ' rows 1 to 24 it runs 2, 3, 4, 5 up to 12 without ever dropping. Each row is strictly
        ' greater than the one before it, so no two of the 124 tickets use the same six positions.
        ' A new or edited row must fit this order to keep that guarantee.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1) 'COMBO 1234 (+5)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(20)
        ' Rows 6 and 8 share positions 1, 9 and 15, and both hold position 9 in column 3.
        Frm1.ResultGenArray(6, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(7, 1) = Frm1.Result(1) 'COMBO 2367 (+5)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(8, 1) = Frm1.Result(1) 'COMBO 1245 (+5)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(9)
        ' Row 8 shares positions 1, 4, 9 and 24 with row 9, and row 9 shares 1, 4, 21 and 29 with
        ' row 10. Rows 8 and 10 share only 1 and 4. The three rows that open with positions 1 and
        ' 4 therefore overlap in a chain, not on one common set of four.
        Frm1.ResultGenArray(8, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(9, 1) = Frm1.Result(1) 'COMBO 1237 (+5)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(10, 1) = Frm1.Result(1) 'COMBO 1248 (+5)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(11, 1) = Frm1.Result(1) 'COMBO 1256 (+5)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(6)
        ' Positions 5, 6 and 7 occur together in seven rows: this one, row 30 and rows 76 to 80.
        ' Every other row that holds position 5 lacks 6 or 7 or both. Editing one of these three
        ' positions here changes that count.
        Frm1.ResultGenArray(11, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(12, 1) = Frm1.Result(1) 'COMBO 1256 (+5)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(11)
        ' Positions 5, 8 and 11 appear together in five rows: this one, row 49 and rows 81, 82 and
        ' 83. Rows 81 to 83 sit next to each other because they all start with 5 and 8 and are
        ' ordered by their third column, 9, 10 and 11.
        Frm1.ResultGenArray(12, 5) = Frm1.Result(19)
        ' Column 6 here is position 20, the lowest last position among rows 1 to 24. The next
        ' lowest are 21 in row 3 and 22 in row 24. Row 12 is thus the only ticket of this group
        ' drawn entirely from the first 20 positions.
        Frm1.ResultGenArray(12, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(13, 1) = Frm1.Result(1) 'COMBO 1256 (+5)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(18)
        ' Positions 5, 14 and 18 appear together in five rows: this one, rows 31 and 51, and rows
        ' 85 and 86. Rows 85 and 86 are adjacent because both start with 5, and their second
        ' column, 13 against 14, decides the order.
        Frm1.ResultGenArray(13, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(14, 1) = Frm1.Result(1) 'COMBO 1256 (+5)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(15, 1) = Frm1.Result(1) 'COMBO 1269 (+5)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(16, 1) = Frm1.Result(1) 'COMBO 1278 (+5)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(19)
        ' Positions 7, 8 and 25 occur together in five rows: this one, rows 38 and 55, and rows 96
        ' and 97. Rows 96 and 97 also match in columns 1 and 2, so column 3, 13 before 15, sets
        ' their order.
        Frm1.ResultGenArray(16, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(17, 1) = Frm1.Result(1) 'COMBO 1278 (+5)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(18, 1) = Frm1.Result(1) 'COMBO 1289 (+5)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(14)
        ' Positions 8, 14 and 26 appear together in six rows: this one, row 34, and each of rows
        ' 104 to 107. Row 18 is the only ticket among rows 1 to 24 with all three.
        Frm1.ResultGenArray(18, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(19, 1) = Frm1.Result(1) 'COMBO 1389 (+5)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(9)
        ' Row 19 is the only row among rows 1 to 24 with position 9 in column 2. It is therefore
        ' the only ticket of that group whose second-smallest pick is the ninth value of a sorted
        ' Result.
        Frm1.ResultGenArray(19, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(20, 1) = Frm1.Result(1) 'COMBO 1569 (+5)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(21, 1) = Frm1.Result(1) 'COMBO 1169 (+5)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(23)
        ' Six rows of the first group hold both positions 21 and 29: rows 9, 10, 11, 18, 21 and
        ' 22. In all six, position 29 sits in column 6, so it is always the largest pick of those
        ' tickets.
        Frm1.ResultGenArray(21, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(22, 1) = Frm1.Result(1) 'COMBO 1178 (+5)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(23, 1) = Frm1.Result(1) 'COMBO 1239 (+5)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(24, 1) = Frm1.Result(1) 'COMBO 1349 (+5)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(22)

        ' Rows are grouped by their first position and kept in that order. Rows 1 to 24 start with
        ' position 1, and from here rows 25 to 44 (20 tickets) start with position 2. Inserting a
        ' ticket in its group means renumbering every later row. It also raises the highest row
        ' written, and with it the minimum size the caller must pass.
        Frm1.ResultGenArray(25, 1) = Frm1.Result(2) 'COMBO 1256
        ' Row 25 opens with positions 2, 3 and 4. Rows 1, 25 and 45, and rows 76 to 80, begin with
        ' three consecutive positions. Row 76 goes on to a fourth, covering positions 5 to 8.
        Frm1.ResultGenArray(25, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(26, 1) = Frm1.Result(2) 'COMBO 1256
        Frm1.ResultGenArray(26, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(27, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(27, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(28, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(28, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(22)
        ' Positions 4, 10 and 17 appear together in five rows: row 25, this one, and rows 64, 66
        ' and 69. Rows 25 and 28 also share position 2, so they overlap on four of their six
        ' picks.
        Frm1.ResultGenArray(28, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(29, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(29, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(30, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(30, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(31, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(31, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(32, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(32, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(32, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(33, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(33, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(23)
        Frm1.ResultGenArray(33, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(25)
        ' Row 33 takes four neighbouring positions, 23 to 26, in its last four columns. If Result
        ' is sorted, these are four consecutive values. Elsewhere only row 76, with positions 5 to
        ' 8, has a run of four.
        Frm1.ResultGenArray(33, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(34, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(34, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(34, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(35, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(35, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(35, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(35, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(35, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(35, 6) = Frm1.Result(23)

        ' Rows 34, 35 and 36 all start with positions 2, 6 and 8 and are ordered by column 4: 9,
        ' 15 and 18. No other row holds positions 2, 6 and 8 together.
        Frm1.ResultGenArray(36, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(36, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(36, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(36, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(36, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(36, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(37, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(37, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(37, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(37, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(37, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(37, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(38, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(38, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(38, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(38, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(38, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(38, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(39, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(39, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(39, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(39, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(39, 5) = Frm1.Result(15)
        ' Rows 39 and 40 hold the same first four columns, positions 2, 7, 11 and 14. They differ
        ' only in the last two: 15 and 24 here, and 23 and 29 in row 40.
        Frm1.ResultGenArray(39, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(40, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(40, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(40, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(40, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(40, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(40, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(41, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(41, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(41, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(41, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(41, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(41, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(42, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(42, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(42, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(42, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(42, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(42, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(43, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(43, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(43, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(43, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(43, 5) = Frm1.Result(22)
        ' Row 43 holds positions 20, 21 and 22 in columns 3 to 5. Row 44 shares positions 2, 20
        ' and 21 with it, so the last two tickets of this group overlap on three picks.
        Frm1.ResultGenArray(43, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(44, 1) = Frm1.Result(2) 'COMBO 1268
        Frm1.ResultGenArray(44, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(44, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(44, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(44, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(44, 6) = Frm1.Result(28)

        ' Rows 45 to 63, 19 tickets, start with position 3. Together with the two groups above, 63
        ' of the 124 tickets begin with one of the first three positions. Those positions
        ' therefore lead far more rows than the later ones.
        Frm1.ResultGenArray(45, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(45, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(45, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(45, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(45, 5) = Frm1.Result(18)
        ' Nine of the 19 rows that start with position 3 end with position 30: rows 45, 46, 47,
        ' 51, 53, 55, 58, 59 and 60. Rows 45 to 48 all start with positions 3 and 4, and the first
        ' three of them also end with 30.
        Frm1.ResultGenArray(45, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(46, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(46, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(46, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(46, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(46, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(46, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(47, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(47, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(47, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(47, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(47, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(47, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(48, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(48, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(48, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(48, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(48, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(48, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(49, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(49, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(49, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(49, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(49, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(49, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(50, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(50, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(50, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(50, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(50, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(50, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(51, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(51, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(51, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(51, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(51, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(51, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(52, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(52, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(52, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(52, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(52, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(52, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(53, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(53, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(53, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(53, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(53, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(53, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(54, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(54, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(54, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(54, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(54, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(54, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(55, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(55, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(55, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(55, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(55, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(55, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(56, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(56, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(56, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(56, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(56, 5) = Frm1.Result(12)
        ' Row 56 ends at position 14, the lowest last position of any row. The next lowest are 17,
        ' in rows 25 and 49. Its ticket uses only positions 3 to 14, so if Result is sorted it
        ' holds none of the sixteen largest values.
        Frm1.ResultGenArray(56, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(57, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(57, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(57, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(57, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(57, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(57, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(58, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(58, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(58, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(58, 4) = Frm1.Result(27)
        Frm1.ResultGenArray(58, 5) = Frm1.Result(29)
        ' Row 58's last three columns all come from positions 27 to 30, as do those of rows 114
        ' and 122. If Result is sorted, these three tickets each carry three of the four largest
        ' values.
        Frm1.ResultGenArray(58, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(59, 1) = Frm1.Result(3) 'COMBO 1389
        Frm1.ResultGenArray(59, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(59, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(59, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(59, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(59, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(60, 1) = Frm1.Result(3) 'COMBO 1289
        Frm1.ResultGenArray(60, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(60, 3) = Frm1.Result(22)
        Frm1.ResultGenArray(60, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(60, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(60, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(61, 1) = Frm1.Result(3) 'COMBO 1389
        Frm1.ResultGenArray(61, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(61, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(61, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(61, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(61, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(62, 1) = Frm1.Result(3) 'COMBO 1389
        Frm1.ResultGenArray(62, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(62, 3) = Frm1.Result(21)
        Frm1.ResultGenArray(62, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(62, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(62, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(63, 1) = Frm1.Result(3) 'COMBO 1389
        Frm1.ResultGenArray(63, 2) = Frm1.Result(19)
        Frm1.ResultGenArray(63, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(63, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(63, 5) = Frm1.Result(28)
        ' Row 63 has position 19 in column 2, the highest second pick among the rows that start
        ' with 3. It closes that group. It is also the last row to contain position 3, since every
        ' later row starts at 4 or above.
        Frm1.ResultGenArray(63, 6) = Frm1.Result(29)

        ' Rows 64 to 75, 12 tickets, start with position 4. None of them uses positions 1 to 3,
        ' because every row is ascending from its first position.
        Frm1.ResultGenArray(64, 1) = Frm1.Result(4) 'COMBO 1256
        Frm1.ResultGenArray(64, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(64, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(64, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(64, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(64, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(65, 1) = Frm1.Result(4) 'COMBO 1256
        Frm1.ResultGenArray(65, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(65, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(65, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(65, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(65, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(66, 1) = Frm1.Result(4) 'COMBO 1388
        Frm1.ResultGenArray(66, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(66, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(66, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(66, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(66, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(67, 1) = Frm1.Result(4) 'COMBO 1368
        Frm1.ResultGenArray(67, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(67, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(67, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(67, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(67, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(68, 1) = Frm1.Result(4) 'COMBO 1268
        Frm1.ResultGenArray(68, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(68, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(68, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(68, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(68, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(69, 1) = Frm1.Result(4) 'COMBO 1248
        Frm1.ResultGenArray(69, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(69, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(69, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(69, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(69, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(70, 1) = Frm1.Result(4) 'COMBO 1349
        Frm1.ResultGenArray(70, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(70, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(70, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(70, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(70, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(71, 1) = Frm1.Result(4) 'COMBO 1569
        Frm1.ResultGenArray(71, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(71, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(71, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(71, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(71, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(72, 1) = Frm1.Result(4) 'COMBO 1389
        Frm1.ResultGenArray(72, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(72, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(72, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(72, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(72, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(73, 1) = Frm1.Result(4) 'COMBO 1569
        Frm1.ResultGenArray(73, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(73, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(73, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(73, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(73, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(74, 1) = Frm1.Result(4) 'COMBO 1359
        Frm1.ResultGenArray(74, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(74, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(74, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(74, 5) = Frm1.Result(27)
        ' Rows 73 to 75 all start with positions 4 and 15. Rows 74 and 75 also share position 23
        ' in column 4, so column 3, 20 before 21, sets their order.
        Frm1.ResultGenArray(74, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(75, 1) = Frm1.Result(4) 'COMBO 1389
        Frm1.ResultGenArray(75, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(75, 3) = Frm1.Result(21)
        Frm1.ResultGenArray(75, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(75, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(75, 6) = Frm1.Result(28)

        ' Rows 76 to 87, 12 tickets, start with position 5. Rows 76 to 80 all share positions 5, 6
        ' and 7 and differ in their last three picks.
        Frm1.ResultGenArray(76, 1) = Frm1.Result(5) 'COMBO 1269
        Frm1.ResultGenArray(76, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(76, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(76, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(76, 5) = Frm1.Result(11)
        ' Rows 76 to 80 first differ in column 4, where positions 8, 12, 13, 16 and 20 keep the
        ' rows in ascending order. Rows 76 and 77 both end at position 23, so they share positions
        ' 5, 6, 7 and 23.
        Frm1.ResultGenArray(76, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(77, 1) = Frm1.Result(5) 'COMBO 1289
        Frm1.ResultGenArray(77, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(77, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(77, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(77, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(77, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(78, 1) = Frm1.Result(5) 'COMBO 1389
        Frm1.ResultGenArray(78, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(78, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(78, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(78, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(78, 6) = Frm1.Result(19)

        Frm1.ResultGenArray(79, 1) = Frm1.Result(5) 'COMBO 1569
        Frm1.ResultGenArray(79, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(79, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(79, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(79, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(79, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(80, 1) = Frm1.Result(5) 'COMBO 1569
        Frm1.ResultGenArray(80, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(80, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(80, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(80, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(80, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(81, 1) = Frm1.Result(5) 'COMBO 1278
        Frm1.ResultGenArray(81, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(81, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(81, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(81, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(81, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(82, 1) = Frm1.Result(5) 'COMBO 1378
        Frm1.ResultGenArray(82, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(82, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(82, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(82, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(82, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(83, 1) = Frm1.Result(5) 'COMBO 1378
        Frm1.ResultGenArray(83, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(83, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(83, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(83, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(83, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(84, 1) = Frm1.Result(5) 'COMBO 1569
        Frm1.ResultGenArray(84, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(84, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(84, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(84, 5) = Frm1.Result(25)
        ' Row 84 is the only row starting with position 5 that has position 9 in column 2. That is
        ' why it sits between rows 81 to 83, which have 8 there, and row 85, which has 13.
        Frm1.ResultGenArray(84, 6) = Frm1.Result(26)

        ' Rows 85 to 87, 98 and 99 carry a second note after the first one on their opening line.
        ' The ticket itself is decided only by the six assignments in each row.
        Frm1.ResultGenArray(85, 1) = Frm1.Result(5) 'COMBO 1389'REPLACES COMBO 1569
        Frm1.ResultGenArray(85, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(85, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(85, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(85, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(85, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(86, 1) = Frm1.Result(5) 'COMBO 1569'REPLACES COMBO 1289
        Frm1.ResultGenArray(86, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(86, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(86, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(86, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(86, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(87, 1) = Frm1.Result(5) 'COMBO 1569'REPLACES COMBO 1289
        Frm1.ResultGenArray(87, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(87, 3) = Frm1.Result(25)
        Frm1.ResultGenArray(87, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(87, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(87, 6) = Frm1.Result(30)

        ' Rows 88 to 95, 8 tickets, start with position 6.
        Frm1.ResultGenArray(88, 1) = Frm1.Result(6) 'COMBO 1689
        Frm1.ResultGenArray(88, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(88, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(88, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(88, 5) = Frm1.Result(18)
        ' Rows 88 and 89 share positions 6, 8 and 18. Both hold 8 in column 2, so column 3, 9
        ' against 17, decides which comes first.
        Frm1.ResultGenArray(88, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(89, 1) = Frm1.Result(6) 'COMBO 1689
        Frm1.ResultGenArray(89, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(89, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(89, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(89, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(89, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(90, 1) = Frm1.Result(6) 'COMBO 1368
        Frm1.ResultGenArray(90, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(90, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(90, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(90, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(90, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(91, 1) = Frm1.Result(6) 'COMBO 1369
        Frm1.ResultGenArray(91, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(91, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(91, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(91, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(91, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(92, 1) = Frm1.Result(6) 'COMBO 1389
        Frm1.ResultGenArray(92, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(92, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(92, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(92, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(92, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(93, 1) = Frm1.Result(6) 'COMBO 1569
        Frm1.ResultGenArray(93, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(93, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(93, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(93, 5) = Frm1.Result(20)
        ' Rows 92 to 94 all start with positions 6 and 11 and are ordered by column 3: 13, 14 and
        ' 15.
        Frm1.ResultGenArray(93, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(94, 1) = Frm1.Result(6) 'COMBO 1569
        Frm1.ResultGenArray(94, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(94, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(94, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(94, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(94, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(95, 1) = Frm1.Result(6) 'COMBO 1369
        Frm1.ResultGenArray(95, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(95, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(95, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(95, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(95, 6) = Frm1.Result(27)

        ' Rows 96 to 103, 8 tickets, start with position 7.
        Frm1.ResultGenArray(96, 1) = Frm1.Result(7) 'COMBO 1278
        Frm1.ResultGenArray(96, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(96, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(96, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(96, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(96, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(97, 1) = Frm1.Result(7) 'COMBO 1278
        Frm1.ResultGenArray(97, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(97, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(97, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(97, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(97, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(98, 1) = Frm1.Result(7) 'COMBO 1378'REPLACES COMBO 16910
        Frm1.ResultGenArray(98, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(98, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(98, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(98, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(98, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(99, 1) = Frm1.Result(7) 'COMBO 1389'REPLACES COMBO 18910
        Frm1.ResultGenArray(99, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(99, 3) = Frm1.Result(12)
        ' Position 18 appears in rows 99, 100, 102 and 103, four of the eight rows that start with
        ' position 7.
        Frm1.ResultGenArray(99, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(99, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(99, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(100, 1) = Frm1.Result(7) 'COMBO 1569
        Frm1.ResultGenArray(100, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(100, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(100, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(100, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(100, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(101, 1) = Frm1.Result(7) 'COMBO 1169
        Frm1.ResultGenArray(101, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(101, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(101, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(101, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(101, 6) = Frm1.Result(30)

        ' With tickets = 100, the row upper bound is 101. Rows 1 to 101 are written, and this
        ' assignment, the first one for row 102, throws IndexOutOfRangeException.
        ' Frm1.ResultGenArray then holds the new array with rows 102 to 124 unset.
        Frm1.ResultGenArray(102, 1) = Frm1.Result(7) 'COMBO 1569
        Frm1.ResultGenArray(102, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(102, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(102, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(102, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(102, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(103, 1) = Frm1.Result(7) 'COMBO 1389
        Frm1.ResultGenArray(103, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(103, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(103, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(103, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(103, 6) = Frm1.Result(26)

        ' Rows 104 to 107, 4 tickets, start with position 8. All four also contain position 14.
        ' Editing that position in one of them changes how often it appears overall.
        Frm1.ResultGenArray(104, 1) = Frm1.Result(8) 'COMBO 1388
        Frm1.ResultGenArray(104, 2) = Frm1.Result(12)
        ' As well as position 14, all four rows that start with position 8 hold position 26. It
        ' sits in column 6 of rows 104 and 105 and in column 5 of rows 106 and 107, so positions
        ' 8, 14 and 26 are in every row of this group.
        Frm1.ResultGenArray(104, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(104, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(104, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(104, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(105, 1) = Frm1.Result(8) 'COMBO 1369
        Frm1.ResultGenArray(105, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(105, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(105, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(105, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(105, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(106, 1) = Frm1.Result(8) 'COMBO 1369
        Frm1.ResultGenArray(106, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(106, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(106, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(106, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(106, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(107, 1) = Frm1.Result(8) 'COMBO 1389
        Frm1.ResultGenArray(107, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(107, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(107, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(107, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(107, 6) = Frm1.Result(27)

        ' Rows 108 to 112, 5 tickets, start with position 9.
        Frm1.ResultGenArray(108, 1) = Frm1.Result(9) 'COMBO 1569
        Frm1.ResultGenArray(108, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(108, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(108, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(108, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(108, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(109, 1) = Frm1.Result(9) 'COMBO 1569
        Frm1.ResultGenArray(109, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(109, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(109, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(109, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(109, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(110, 1) = Frm1.Result(9) 'COMBO 1269
        Frm1.ResultGenArray(110, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(110, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(110, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(110, 5) = Frm1.Result(24)
        ' Rows 110 and 112 share five positions: 9, 20, 23, 24 and 27. They differ only in column
        ' 2, position 10 here and 17 in row 112. Every other pair of rows starting with 9 shares
        ' at most three positions.
        Frm1.ResultGenArray(110, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(111, 1) = Frm1.Result(9) 'COMBO 1389
        Frm1.ResultGenArray(111, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(111, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(111, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(111, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(111, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(112, 1) = Frm1.Result(9) 'COMBO 1369
        Frm1.ResultGenArray(112, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(112, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(112, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(112, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(112, 6) = Frm1.Result(27)

        ' Rows 113 to 115, 3 tickets, start with position 10. This is the smallest group in the
        ' table.
        Frm1.ResultGenArray(113, 1) = Frm1.Result(10) 'COMBO 1369
        Frm1.ResultGenArray(113, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(113, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(113, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(113, 5) = Frm1.Result(19)
        ' Rows 113 and 114 share positions 10 and 13 and are ordered by column 3, 15 before 16.
        ' Row 115 shares positions 10, 16 and 28 with row 114.
        Frm1.ResultGenArray(113, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(114, 1) = Frm1.Result(10) 'COMBO 1469
        Frm1.ResultGenArray(114, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(114, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(114, 4) = Frm1.Result(27)
        Frm1.ResultGenArray(114, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(114, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(115, 1) = Frm1.Result(10) 'COMBO 1469
        Frm1.ResultGenArray(115, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(115, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(115, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(115, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(115, 6) = Frm1.Result(28)

        ' Rows 116 to 119, 4 tickets, start with position 11, and each of them also contains
        ' position 18.
        Frm1.ResultGenArray(116, 1) = Frm1.Result(11) 'COMBO 1569
        Frm1.ResultGenArray(116, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(116, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(116, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(116, 5) = Frm1.Result(23)
        ' As well as position 18, all four rows that start with position 11 hold position 25. It
        ' sits in column 6 of rows 116 and 117 and in column 5 of rows 118 and 119, so positions
        ' 11, 18 and 25 are in every row of this group.
        Frm1.ResultGenArray(116, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(117, 1) = Frm1.Result(11) 'COMBO 1569
        Frm1.ResultGenArray(117, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(117, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(117, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(117, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(117, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(118, 1) = Frm1.Result(11) 'COMBO 1569
        Frm1.ResultGenArray(118, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(118, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(118, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(118, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(118, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(119, 1) = Frm1.Result(11) 'COMBO 1389
        Frm1.ResultGenArray(119, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(119, 3) = Frm1.Result(22)
        Frm1.ResultGenArray(119, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(119, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(119, 6) = Frm1.Result(28)

        ' Rows 120 to 124, 5 tickets, start with position 12. This is the highest first position
        ' in the table. Later positions such as 29 and 30 still appear here as the closing picks
        ' of these rows.
        Frm1.ResultGenArray(120, 1) = Frm1.Result(12) 'COMBO 1569
        Frm1.ResultGenArray(120, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(120, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(120, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(120, 5) = Frm1.Result(27)
        ' Apart from position 12, no position is held by all five rows of this last group. The
        ' rows are ordered by column 2: 13, 15, 15, 16 and 17.
        Frm1.ResultGenArray(120, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(121, 1) = Frm1.Result(12) 'COMBO 1269
        Frm1.ResultGenArray(121, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(121, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(121, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(121, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(121, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(122, 1) = Frm1.Result(12) 'COMBO 1369
        Frm1.ResultGenArray(122, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(122, 3) = Frm1.Result(24)
        Frm1.ResultGenArray(122, 4) = Frm1.Result(28)
        Frm1.ResultGenArray(122, 5) = Frm1.Result(29)
        ' Row 122 ends with positions 28, 29 and 30, the three highest. If Result is sorted, this
        ' ticket carries the three largest values.
        Frm1.ResultGenArray(122, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(123, 1) = Frm1.Result(12) 'COMBO 1569
        Frm1.ResultGenArray(123, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(123, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(123, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(123, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(123, 6) = Frm1.Result(30)

        ' Row 124 is the last row written. The table's row upper bound, tickets + 1, must reach at
        ' least 124 before this line runs. Adding a row after this one also requires the caller to
        ' pass a larger size. Otherwise the new write is out of range and throws after every
        ' earlier row has already been filled.
        Frm1.ResultGenArray(124, 1) = Frm1.Result(12) 'COMBO 1569
        Frm1.ResultGenArray(124, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(124, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(124, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(124, 5) = Frm1.Result(22)
        ' Row 124 holds neither position 29 nor 30, unlike rows 120 to 123, each of which ends
        ' with one of them. Its highest position is 24.
        Frm1.ResultGenArray(124, 6) = Frm1.Result(24)

    End Sub


End Class
