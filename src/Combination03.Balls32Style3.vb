Partial Public Class Combination03
    Inherits System.Windows.Forms.Form

    Sub showText32_3(ByVal tickets As Short)

        ' ReDim makes a new array and throws away every old row, so it has to run before any
        ' assignment below. Moving it later would erase rows already written. Both bounds are
        ' inclusive upper bounds, so the new table has tickets + 2 rows (0 to tickets + 1) and 8
        ' columns (0 to 7). Only rows 1 to 302 and columns 1 to 6 are written here. Row 0, columns
        ' 0 and 7, and every row above 302 keep the element type's default value. The row numbers
        ' below are fixed, so tickets must be at least 301 for the upper bound to reach row 302.
        ' For example, tickets = 200 gives an upper bound of 201. The write to row 202 then throws
        ' IndexOutOfRangeException, and rows 1 to 201 stay filled. The literal 1 is an Integer, so
        ' tickets + 1 is worked out as an Integer and does not overflow at the Short maximum of
        ' 32767.
        ReDim ResultGenArray(tickets + 1, 7)


        ' Rows 1 to 64 all start with position 1. Because positions rise along a row, position 1
        ' can only appear in column 1, so the number at Result(1) lands in exactly 64 tickets.
        ' Rows 1 to 9 also share position 2 in column 2. Worked example: if Result(1) = 5,
        ' Result(2) = 9, Result(3) = 12, Result(7) = 20, Result(13) = 31 and Result(24) = 44, this
        ' row becomes 5 9 12 20 31 44.
        ResultGenArray(1, 1) = Result(1)
        ' Each cell is a plain copy of one Result entry, picked by a fixed position, with no
        ' arithmetic and no check. The table therefore shows Result as it stands during this call.
        ' Assigning new values to Result later leaves the cells already written unchanged, so the
        ' method must run again to rebuild the table. Running it twice with Result untouched gives
        ' the same 302 rows.
        ResultGenArray(1, 2) = Result(2)
        ' The positions in a row rise from column 1 to column 6, but the numbers rise only if
        ' Result itself rises over positions 1 to 32. Nothing here sorts a ticket. For example,
        ' with Result(1) = 40, Result(2) = 38 and Result(3) = 35, row 1 begins 40 38 35 in columns
        ' 1 to 3.
        ResultGenArray(1, 3) = Result(3)
        ' Repeated numbers are not detected. If Result(3) and Result(7) hold the same number, row
        ' 1 carries it in both column 3 and column 4. Every other row that uses both positions 3
        ' and 7 does the same, such as rows 68 to 70 and row 129.
        ResultGenArray(1, 4) = Result(7)
        ' Among rows 1 to 9, only row 1 uses position 13. Elsewhere position 13 appears further
        ' left, for example in column 2 of rows 57 and 58.
        ResultGenArray(1, 5) = Result(13)
        ' Column 6 holds this row's highest position, 24. Rows 1, 2 and 7 are the only rows among
        ' the first nine that contain position 24, so changing Result(24) alters those three
        ' tickets in this block.
        ResultGenArray(1, 6) = Result(24)


        ' Row 2 is the first write that needs an upper bound of at least 2. With tickets = 0 the
        ' ReDim gives rows 0 to 1, so this line throws IndexOutOfRangeException after row 1 is
        ' complete. With tickets = -1 the upper bound is 0, and the failure comes one step
        ' earlier, on the first write to row 1.
        ResultGenArray(2, 1) = Result(1)
        ResultGenArray(2, 2) = Result(2)
        ResultGenArray(2, 3) = Result(4)
        ' Worked example: with Result(k) = k + 10 for every k, row 2 reads 11 12 14 24 25 34. Rows
        ' 1 and 2 share positions 1, 2 and 24, so when Result has no repeats the two tickets have
        ' exactly three numbers in common.
        ResultGenArray(2, 4) = Result(14)
        ResultGenArray(2, 5) = Result(15)
        ResultGenArray(2, 6) = Result(24)


        ' Row 3 takes positions 1, 2, 5, 9, 10 and 26. With Result(k) = 2 * k this gives 2 4 10 18
        ' 20 52. Positions 9 and 10 sit side by side, so two neighbouring Result entries land in
        ' columns 4 and 5.
        ResultGenArray(3, 1) = Result(1)
        ResultGenArray(3, 2) = Result(2)
        ResultGenArray(3, 3) = Result(5)
        ResultGenArray(3, 4) = Result(9)
        ResultGenArray(3, 5) = Result(10)
        ResultGenArray(3, 6) = Result(26)


        ' Row 4 uses positions 1, 2, 6, 23, 28 and 31. It shares positions 1, 23 and 28 with row
        ' 18, and positions 1, 28 and 31 with row 24. Each of those pairs of tickets therefore has
        ' three numbers in common when Result has no repeats.
        ResultGenArray(4, 1) = Result(1)
        ResultGenArray(4, 2) = Result(2)
        ResultGenArray(4, 3) = Result(6)
        ResultGenArray(4, 4) = Result(23)
        ResultGenArray(4, 5) = Result(28)
        ResultGenArray(4, 6) = Result(31)


        ' Worked example: with Result(k) = k + 20, row 5 (positions 1, 2, 8, 12, 19, 21) reads 21
        ' 22 28 32 39 41. Its highest position, 21, is lower than the last position of every other
        ' row among rows 1 to 9.
        ResultGenArray(5, 1) = Result(1)
        ResultGenArray(5, 2) = Result(2)
        ResultGenArray(5, 3) = Result(8)
        ResultGenArray(5, 4) = Result(12)
        ResultGenArray(5, 5) = Result(19)
        ResultGenArray(5, 6) = Result(21)


        ' Row 6 holds positions 27 and 28 next to each other in columns 4 and 5. With Result(k) =
        ' k the ticket is simply 1 2 11 27 28 32. Filling Result with its own indexes and reading
        ' the table back is a quick way to see the position list of any row.
        ResultGenArray(6, 1) = Result(1)
        ResultGenArray(6, 2) = Result(2)
        ResultGenArray(6, 3) = Result(11)
        ResultGenArray(6, 4) = Result(27)
        ResultGenArray(6, 5) = Result(28)
        ' This is the first read of Result(32). If Result's upper bound is 31, the exception is
        ' thrown here. Rows 1 to 5 and the first five cells of row 6 are already set by then, and
        ' the rest of the table keeps its defaults. A smaller bound fails at an earlier row, for
        ' example at row 1 on Result(24) when the bound is below 24.
        ResultGenArray(6, 6) = Result(32)


        ' Row 7 (positions 1, 2, 12, 18, 24, 29) is one of the three rows among rows 1 to 9 that
        ' hold position 24; the others are rows 1 and 2. Here position 24 moves to column 5,
        ' because the row has a higher position, 29, after it.
        ResultGenArray(7, 1) = Result(1)
        ResultGenArray(7, 2) = Result(2)
        ResultGenArray(7, 3) = Result(12)
        ResultGenArray(7, 4) = Result(18)
        ResultGenArray(7, 5) = Result(24)
        ResultGenArray(7, 6) = Result(29)


        ' Row 8 uses positions 1, 2, 15, 17, 22 and 25. With Result(k) = 3 * k it reads 3 6 45 51
        ' 66 75. Positions 15 and 17 also appear together in rows 60 and 128.
        ResultGenArray(8, 1) = Result(1)
        ResultGenArray(8, 2) = Result(2)
        ResultGenArray(8, 3) = Result(15)
        ResultGenArray(8, 4) = Result(17)
        ResultGenArray(8, 5) = Result(22)
        ResultGenArray(8, 6) = Result(25)


        ' Row 9 closes the block whose first two positions are 1 and 2. Across rows 1 to 9 the
        ' third positions run 3, 4, 5, 6, 8, 11, 12, 15, 16, strictly rising, so these nine rows
        ' are ordered by their third position. A new row with this prefix must be placed by that
        ' position, and every row below it renumbered.
        ResultGenArray(9, 1) = Result(1)
        ResultGenArray(9, 2) = Result(2)
        ResultGenArray(9, 3) = Result(16)
        ResultGenArray(9, 4) = Result(20)
        ResultGenArray(9, 5) = Result(26)
        ResultGenArray(9, 6) = Result(30)


        ' Rows 10 to 17 pair position 1 with position 3 in column 2. Together with row 1 and rows
        ' 65 to 72, these are the rows where position 3 sits outside column 1.
        ResultGenArray(10, 1) = Result(1)
        ' Row 10 takes positions 1, 3, 4, 18, 19 and 26, with two adjacent pairs: 3 and 4, then 18
        ' and 19. With Result(k) = 3 * k the ticket is 3 9 12 54 57 78.
        ResultGenArray(10, 2) = Result(3)
        ResultGenArray(10, 3) = Result(4)
        ResultGenArray(10, 4) = Result(18)
        ResultGenArray(10, 5) = Result(19)
        ResultGenArray(10, 6) = Result(26)


        ' Row 11 (positions 1, 3, 5, 15, 21, 30) and row 14 (positions 1, 3, 9, 11, 15, 23) both
        ' hold positions 1, 3 and 15. Those two tickets therefore always share the numbers at
        ' Result(1), Result(3) and Result(15).
        ResultGenArray(11, 1) = Result(1)
        ResultGenArray(11, 2) = Result(3)
        ResultGenArray(11, 3) = Result(5)
        ResultGenArray(11, 4) = Result(15)
        ResultGenArray(11, 5) = Result(21)
        ResultGenArray(11, 6) = Result(30)


        ' Row 12 uses positions 1, 3, 6, 10, 17 and 28. The third positions of rows 10 to 17 run
        ' 4, 5, 6, 8, 9, 12, 12, 15. The tie at 12 between rows 15 and 16 is broken by the fourth
        ' position, 15 before 20.
        ResultGenArray(12, 1) = Result(1)
        ResultGenArray(12, 2) = Result(3)
        ResultGenArray(12, 3) = Result(6)
        ResultGenArray(12, 4) = Result(10)
        ResultGenArray(12, 5) = Result(17)
        ResultGenArray(12, 6) = Result(28)


        ' Row 13 keeps all six positions at 16 or below: 1, 3, 8, 12, 14, 16. With Result(k) = k +
        ' 5 it reads 6 8 13 17 19 21, so this ticket draws only on the first sixteen entries of
        ' Result.
        ResultGenArray(13, 1) = Result(1)
        ResultGenArray(13, 2) = Result(3)
        ResultGenArray(13, 3) = Result(8)
        ResultGenArray(13, 4) = Result(12)
        ResultGenArray(13, 5) = Result(14)
        ResultGenArray(13, 6) = Result(16)


        ' Row 14 holds positions 1, 3, 9, 11, 15 and 23. Worked example with Result(k) = 2 * k -
        ' 1: the ticket is 1 5 17 21 29 45.
        ResultGenArray(14, 1) = Result(1)
        ResultGenArray(14, 2) = Result(3)
        ResultGenArray(14, 3) = Result(9)
        ResultGenArray(14, 4) = Result(11)
        ResultGenArray(14, 5) = Result(15)
        ResultGenArray(14, 6) = Result(23)


        ResultGenArray(15, 1) = Result(1)
        ResultGenArray(15, 2) = Result(3)
        ResultGenArray(15, 3) = Result(12)
        ResultGenArray(15, 4) = Result(15)
        ResultGenArray(15, 5) = Result(22)
        ResultGenArray(15, 6) = Result(27)


        ' Row 16 (positions 1, 3, 12, 20, 29, 32) and row 6 both read Result(32) in the first
        ' block. Rows run top to bottom, so when Result stops short of index 32 the exception
        ' comes at row 6, and this row is never reached.
        ResultGenArray(16, 1) = Result(1)
        ResultGenArray(16, 2) = Result(3)
        ResultGenArray(16, 3) = Result(12)
        ResultGenArray(16, 4) = Result(20)
        ResultGenArray(16, 5) = Result(29)
        ResultGenArray(16, 6) = Result(32)


        ResultGenArray(17, 1) = Result(1)
        ResultGenArray(17, 2) = Result(3)
        ResultGenArray(17, 3) = Result(15)
        ResultGenArray(17, 4) = Result(24)
        ResultGenArray(17, 5) = Result(25)
        ResultGenArray(17, 6) = Result(31)


        ' Row 18 opens the rows with prefix positions 1 and 4, which run to row 24 with third
        ' positions 5, 6, 7, 8, 9, 10 and 13. Row 18 itself is 1, 4, 5, 23, 28, 29 and ends in the
        ' adjacent pair 28 and 29.
        ResultGenArray(18, 1) = Result(1)
        ResultGenArray(18, 2) = Result(4)
        ResultGenArray(18, 3) = Result(5)
        ResultGenArray(18, 4) = Result(23)
        ResultGenArray(18, 5) = Result(28)
        ResultGenArray(18, 6) = Result(29)


        ' Row 19 uses positions 1, 4, 6, 12, 21 and 22. With Result(k) = k + 1 it reads 2 5 7 13
        ' 22 23.
        ResultGenArray(19, 1) = Result(1)
        ResultGenArray(19, 2) = Result(4)
        ResultGenArray(19, 3) = Result(6)
        ResultGenArray(19, 4) = Result(12)
        ResultGenArray(19, 5) = Result(21)
        ResultGenArray(19, 6) = Result(22)


        ResultGenArray(20, 1) = Result(1)
        ResultGenArray(20, 2) = Result(4)
        ResultGenArray(20, 3) = Result(7)
        ResultGenArray(20, 4) = Result(11)
        ResultGenArray(20, 5) = Result(16)
        ResultGenArray(20, 6) = Result(28)


        ' Row 21 holds positions 1, 4, 8, 17, 26 and 32, and it is another row whose last cell
        ' reads Result(32). With Result(k) = 2 * k it reads 2 8 16 34 52 64.
        ResultGenArray(21, 1) = Result(1)
        ResultGenArray(21, 2) = Result(4)
        ResultGenArray(21, 3) = Result(8)
        ResultGenArray(21, 4) = Result(17)
        ResultGenArray(21, 5) = Result(26)
        ResultGenArray(21, 6) = Result(32)


        ResultGenArray(22, 1) = Result(1)
        ResultGenArray(22, 2) = Result(4)
        ResultGenArray(22, 3) = Result(9)
        ResultGenArray(22, 4) = Result(24)
        ResultGenArray(22, 5) = Result(25)
        ResultGenArray(22, 6) = Result(30)


        ResultGenArray(23, 1) = Result(1)
        ResultGenArray(23, 2) = Result(4)
        ResultGenArray(23, 3) = Result(10)
        ResultGenArray(23, 4) = Result(15)
        ResultGenArray(23, 5) = Result(20)
        ResultGenArray(23, 6) = Result(27)


        ResultGenArray(24, 1) = Result(1)
        ResultGenArray(24, 2) = Result(4)
        ResultGenArray(24, 3) = Result(13)
        ResultGenArray(24, 4) = Result(15)
        ResultGenArray(24, 5) = Result(28)
        ResultGenArray(24, 6) = Result(31)


        ' Row 25 opens the seven rows with prefix positions 1 and 5, rows 25 to 31. Their third
        ' positions are 6, 7, 11, 12, 12, 14 and 24. Row 25 is 1, 5, 6, 13, 18, 26.
        ResultGenArray(25, 1) = Result(1)
        ResultGenArray(25, 2) = Result(5)
        ResultGenArray(25, 3) = Result(6)
        ResultGenArray(25, 4) = Result(13)
        ResultGenArray(25, 5) = Result(18)
        ResultGenArray(25, 6) = Result(26)


        ResultGenArray(26, 1) = Result(1)
        ResultGenArray(26, 2) = Result(5)
        ResultGenArray(26, 3) = Result(7)
        ResultGenArray(26, 4) = Result(8)
        ResultGenArray(26, 5) = Result(15)
        ResultGenArray(26, 6) = Result(22)


        ResultGenArray(27, 1) = Result(1)
        ResultGenArray(27, 2) = Result(5)
        ResultGenArray(27, 3) = Result(11)
        ResultGenArray(27, 4) = Result(12)
        ResultGenArray(27, 5) = Result(17)
        ResultGenArray(27, 6) = Result(31)


        ' Rows 28 and 29 share the prefix 1, 5, 12 and are ordered by their fourth position, 15
        ' before 16. After the prefix the two tickets share nothing: row 28 continues 15, 24, 32
        ' and row 29 continues 16, 25, 27.
        ResultGenArray(28, 1) = Result(1)
        ResultGenArray(28, 2) = Result(5)
        ResultGenArray(28, 3) = Result(12)
        ResultGenArray(28, 4) = Result(15)
        ResultGenArray(28, 5) = Result(24)
        ResultGenArray(28, 6) = Result(32)


        ResultGenArray(29, 1) = Result(1)
        ResultGenArray(29, 2) = Result(5)
        ResultGenArray(29, 3) = Result(12)
        ResultGenArray(29, 4) = Result(16)
        ResultGenArray(29, 5) = Result(25)
        ResultGenArray(29, 6) = Result(27)


        ResultGenArray(30, 1) = Result(1)
        ResultGenArray(30, 2) = Result(5)
        ResultGenArray(30, 3) = Result(14)
        ResultGenArray(30, 4) = Result(19)
        ResultGenArray(30, 5) = Result(20)
        ResultGenArray(30, 6) = Result(28)


        ResultGenArray(31, 1) = Result(1)
        ResultGenArray(31, 2) = Result(5)
        ResultGenArray(31, 3) = Result(24)
        ResultGenArray(31, 4) = Result(26)
        ResultGenArray(31, 5) = Result(28)
        ResultGenArray(31, 6) = Result(32)


        ' Row 32 starts the rows with prefix 1, 6 (rows 32 to 36), whose third positions are 7, 8,
        ' 9, 11 and 15. Worked example: with Result(k) = k + 10, row 32 (positions 1, 6, 7, 15,
        ' 20, 24) reads 11 16 17 25 30 34.
        ResultGenArray(32, 1) = Result(1)
        ResultGenArray(32, 2) = Result(6)
        ResultGenArray(32, 3) = Result(7)
        ResultGenArray(32, 4) = Result(15)
        ResultGenArray(32, 5) = Result(20)
        ResultGenArray(32, 6) = Result(24)


        ResultGenArray(33, 1) = Result(1)
        ResultGenArray(33, 2) = Result(6)
        ResultGenArray(33, 3) = Result(8)
        ResultGenArray(33, 4) = Result(24)
        ResultGenArray(33, 5) = Result(27)
        ResultGenArray(33, 6) = Result(29)


        ResultGenArray(34, 1) = Result(1)
        ResultGenArray(34, 2) = Result(6)
        ResultGenArray(34, 3) = Result(9)
        ResultGenArray(34, 4) = Result(12)
        ResultGenArray(34, 5) = Result(16)
        ResultGenArray(34, 6) = Result(28)


        ResultGenArray(35, 1) = Result(1)
        ResultGenArray(35, 2) = Result(6)
        ResultGenArray(35, 3) = Result(11)
        ResultGenArray(35, 4) = Result(12)
        ResultGenArray(35, 5) = Result(14)
        ResultGenArray(35, 6) = Result(30)


        ResultGenArray(36, 1) = Result(1)
        ResultGenArray(36, 2) = Result(6)
        ResultGenArray(36, 3) = Result(15)
        ResultGenArray(36, 4) = Result(19)
        ResultGenArray(36, 5) = Result(25)
        ResultGenArray(36, 6) = Result(32)


        ' Row 37 (positions 1, 7, 9, 12, 17, 18) ends in the adjacent pair 17 and 18. With
        ' Result(k) = k the ticket is 1 7 9 12 17 18.
        ResultGenArray(37, 1) = Result(1)
        ResultGenArray(37, 2) = Result(7)
        ResultGenArray(37, 3) = Result(9)
        ResultGenArray(37, 4) = Result(12)
        ResultGenArray(37, 5) = Result(17)
        ResultGenArray(37, 6) = Result(18)


        ResultGenArray(38, 1) = Result(1)
        ResultGenArray(38, 2) = Result(7)
        ResultGenArray(38, 3) = Result(10)
        ResultGenArray(38, 4) = Result(12)
        ResultGenArray(38, 5) = Result(30)
        ResultGenArray(38, 6) = Result(32)


        ResultGenArray(39, 1) = Result(1)
        ResultGenArray(39, 2) = Result(7)
        ResultGenArray(39, 3) = Result(12)
        ResultGenArray(39, 4) = Result(14)
        ResultGenArray(39, 5) = Result(25)
        ResultGenArray(39, 6) = Result(26)


        ResultGenArray(40, 1) = Result(1)
        ResultGenArray(40, 2) = Result(7)
        ResultGenArray(40, 3) = Result(15)
        ResultGenArray(40, 4) = Result(19)
        ResultGenArray(40, 5) = Result(29)
        ResultGenArray(40, 6) = Result(31)


        ResultGenArray(41, 1) = Result(1)
        ResultGenArray(41, 2) = Result(7)
        ResultGenArray(41, 3) = Result(21)
        ResultGenArray(41, 4) = Result(23)
        ResultGenArray(41, 5) = Result(26)
        ResultGenArray(41, 6) = Result(27)


        ' Rows 42 to 45 carry the prefix 1, 8, with third positions 9, 10, 11 and 12, one step
        ' apart. Row 42 is 1, 8, 9, 20, 28, 31. It shares positions 1, 28 and 31 with both row 4
        ' and row 24.
        ResultGenArray(42, 1) = Result(1)
        ResultGenArray(42, 2) = Result(8)
        ResultGenArray(42, 3) = Result(9)
        ResultGenArray(42, 4) = Result(20)
        ResultGenArray(42, 5) = Result(28)
        ResultGenArray(42, 6) = Result(31)


        ResultGenArray(43, 1) = Result(1)
        ResultGenArray(43, 2) = Result(8)
        ResultGenArray(43, 3) = Result(10)
        ResultGenArray(43, 4) = Result(18)
        ResultGenArray(43, 5) = Result(25)
        ResultGenArray(43, 6) = Result(28)


        ResultGenArray(44, 1) = Result(1)
        ResultGenArray(44, 2) = Result(8)
        ResultGenArray(44, 3) = Result(11)
        ResultGenArray(44, 4) = Result(13)
        ResultGenArray(44, 5) = Result(15)
        ResultGenArray(44, 6) = Result(24)


        ResultGenArray(45, 1) = Result(1)
        ResultGenArray(45, 2) = Result(8)
        ResultGenArray(45, 3) = Result(12)
        ResultGenArray(45, 4) = Result(23)
        ResultGenArray(45, 5) = Result(28)
        ResultGenArray(45, 6) = Result(30)


        ' Row 46 takes positions 1, 9, 13, 21, 28 and 32. With Result(k) = 2 * k it reads 2 18 26
        ' 42 56 64.
        ResultGenArray(46, 1) = Result(1)
        ResultGenArray(46, 2) = Result(9)
        ResultGenArray(46, 3) = Result(13)
        ResultGenArray(46, 4) = Result(21)
        ResultGenArray(46, 5) = Result(28)
        ResultGenArray(46, 6) = Result(32)


        ResultGenArray(47, 1) = Result(1)
        ResultGenArray(47, 2) = Result(9)
        ResultGenArray(47, 3) = Result(14)
        ResultGenArray(47, 4) = Result(22)
        ResultGenArray(47, 5) = Result(26)
        ResultGenArray(47, 6) = Result(29)


        ResultGenArray(48, 1) = Result(1)
        ResultGenArray(48, 2) = Result(9)
        ResultGenArray(48, 3) = Result(19)
        ResultGenArray(48, 4) = Result(26)
        ResultGenArray(48, 5) = Result(27)
        ResultGenArray(48, 6) = Result(28)


        ' Row 49 (positions 1, 10, 11, 12, 19, 28) holds three consecutive positions, 10 to 12, so
        ' three neighbouring Result entries sit side by side in columns 2 to 4.
        ResultGenArray(49, 1) = Result(1)
        ResultGenArray(49, 2) = Result(10)
        ResultGenArray(49, 3) = Result(11)
        ResultGenArray(49, 4) = Result(12)
        ResultGenArray(49, 5) = Result(19)
        ResultGenArray(49, 6) = Result(28)


        ResultGenArray(50, 1) = Result(1)
        ResultGenArray(50, 2) = Result(10)
        ResultGenArray(50, 3) = Result(13)
        ResultGenArray(50, 4) = Result(15)
        ResultGenArray(50, 5) = Result(16)
        ResultGenArray(50, 6) = Result(29)


        ResultGenArray(51, 1) = Result(1)
        ResultGenArray(51, 2) = Result(10)
        ResultGenArray(51, 3) = Result(14)
        ResultGenArray(51, 4) = Result(21)
        ResultGenArray(51, 5) = Result(24)
        ResultGenArray(51, 6) = Result(31)


        ResultGenArray(52, 1) = Result(1)
        ResultGenArray(52, 2) = Result(10)
        ResultGenArray(52, 3) = Result(22)
        ResultGenArray(52, 4) = Result(23)
        ResultGenArray(52, 5) = Result(24)
        ResultGenArray(52, 6) = Result(28)


        ' Row 53 uses positions 1, 11, 18, 20, 22 and 24. Its last four positions rise in steps of
        ' two, from 18 to 24.
        ResultGenArray(53, 1) = Result(1)
        ResultGenArray(53, 2) = Result(11)
        ResultGenArray(53, 3) = Result(18)
        ResultGenArray(53, 4) = Result(20)
        ResultGenArray(53, 5) = Result(22)
        ResultGenArray(53, 6) = Result(24)


        ResultGenArray(54, 1) = Result(1)
        ResultGenArray(54, 2) = Result(11)
        ResultGenArray(54, 3) = Result(21)
        ResultGenArray(54, 4) = Result(25)
        ResultGenArray(54, 5) = Result(26)
        ResultGenArray(54, 6) = Result(29)


        ' Rows 55 and 56 share the prefix 1, 12 and position 20 in column 4. They differ in their
        ' third, fifth and sixth positions: 13, 23, 25 against 17, 21, 28.
        ResultGenArray(55, 1) = Result(1)
        ResultGenArray(55, 2) = Result(12)
        ResultGenArray(55, 3) = Result(13)
        ResultGenArray(55, 4) = Result(20)
        ResultGenArray(55, 5) = Result(23)
        ResultGenArray(55, 6) = Result(25)


        ResultGenArray(56, 1) = Result(1)
        ResultGenArray(56, 2) = Result(12)
        ResultGenArray(56, 3) = Result(17)
        ResultGenArray(56, 4) = Result(20)
        ResultGenArray(56, 5) = Result(21)
        ResultGenArray(56, 6) = Result(28)


        ResultGenArray(57, 1) = Result(1)
        ResultGenArray(57, 2) = Result(13)
        ResultGenArray(57, 3) = Result(14)
        ResultGenArray(57, 4) = Result(17)
        ResultGenArray(57, 5) = Result(26)
        ResultGenArray(57, 6) = Result(27)


        ResultGenArray(58, 1) = Result(1)
        ResultGenArray(58, 2) = Result(13)
        ResultGenArray(58, 3) = Result(19)
        ResultGenArray(58, 4) = Result(22)
        ResultGenArray(58, 5) = Result(28)
        ResultGenArray(58, 6) = Result(30)


        ' Row 59 is the only row in rows 1 to 64 whose second position is 14; row 58 has 13 there
        ' and row 60 has 15. With Result(k) = k + 3 it reads 4 17 18 21 26 35.
        ResultGenArray(59, 1) = Result(1)
        ResultGenArray(59, 2) = Result(14)
        ResultGenArray(59, 3) = Result(15)
        ResultGenArray(59, 4) = Result(18)
        ResultGenArray(59, 5) = Result(23)
        ResultGenArray(59, 6) = Result(32)


        ResultGenArray(60, 1) = Result(1)
        ResultGenArray(60, 2) = Result(15)
        ResultGenArray(60, 3) = Result(17)
        ResultGenArray(60, 4) = Result(26)
        ResultGenArray(60, 5) = Result(29)
        ResultGenArray(60, 6) = Result(30)


        ResultGenArray(61, 1) = Result(1)
        ResultGenArray(61, 2) = Result(15)
        ResultGenArray(61, 3) = Result(18)
        ResultGenArray(61, 4) = Result(27)
        ResultGenArray(61, 5) = Result(30)
        ResultGenArray(61, 6) = Result(31)


        ' Rows 62 to 64 close the position 1 block with the prefix 1, 16 and third positions 17,
        ' 18 and 22. Row 62 holds position 24, row 63 holds both 24 and 26, and row 64 holds 26.
        ResultGenArray(62, 1) = Result(1)
        ResultGenArray(62, 2) = Result(16)
        ResultGenArray(62, 3) = Result(17)
        ResultGenArray(62, 4) = Result(19)
        ResultGenArray(62, 5) = Result(23)
        ResultGenArray(62, 6) = Result(24)


        ResultGenArray(63, 1) = Result(1)
        ResultGenArray(63, 2) = Result(16)
        ResultGenArray(63, 3) = Result(18)
        ResultGenArray(63, 4) = Result(21)
        ResultGenArray(63, 5) = Result(24)
        ResultGenArray(63, 6) = Result(26)


        ResultGenArray(64, 1) = Result(1)
        ResultGenArray(64, 2) = Result(16)
        ResultGenArray(64, 3) = Result(22)
        ResultGenArray(64, 4) = Result(26)
        ResultGenArray(64, 5) = Result(31)
        ResultGenArray(64, 6) = Result(32)


        ' Rows 65 to 110 (46 rows) start with position 2. Position 2 can only appear in column 1
        ' or in column 2 after position 1. So the number at Result(2) lands in 9 + 46 = 55
        ' tickets. Their second positions run from 3 to 17.
        ResultGenArray(65, 1) = Result(2)
        ' Row 65 is 2, 3, 4, 9, 20, 30 and opens with three consecutive positions. With Result(k)
        ' = k + 10 it reads 12 13 14 19 30 40.
        ResultGenArray(65, 2) = Result(3)
        ResultGenArray(65, 3) = Result(4)
        ResultGenArray(65, 4) = Result(9)
        ResultGenArray(65, 5) = Result(20)
        ResultGenArray(65, 6) = Result(30)


        ' Row 66 (positions 2, 3, 5, 10, 21, 29) differs from row 65 from column 3 on. Rows 65 to
        ' 72 all share the prefix 2, 3 and are ordered by their third positions: 4, 5, 6, 7, 7, 7,
        ' 11, 14.
        ResultGenArray(66, 1) = Result(2)
        ResultGenArray(66, 2) = Result(3)
        ResultGenArray(66, 3) = Result(5)
        ResultGenArray(66, 4) = Result(10)
        ResultGenArray(66, 5) = Result(21)
        ResultGenArray(66, 6) = Result(29)


        ' Row 67 is one of the rows whose last cell reads Result(32). Its positions 2, 3, 6, 13,
        ' 17 and 32 give 4 6 12 26 34 64 with Result(k) = 2 * k.
        ResultGenArray(67, 1) = Result(2)
        ResultGenArray(67, 2) = Result(3)
        ResultGenArray(67, 3) = Result(6)
        ResultGenArray(67, 4) = Result(13)
        ResultGenArray(67, 5) = Result(17)
        ResultGenArray(67, 6) = Result(32)


        ResultGenArray(68, 1) = Result(2)
        ResultGenArray(68, 2) = Result(3)
        ResultGenArray(68, 3) = Result(7)
        ResultGenArray(68, 4) = Result(8)
        ResultGenArray(68, 5) = Result(16)
        ResultGenArray(68, 6) = Result(23)


        ' Rows 68 to 70 share the prefix 2, 3, 7 and are ordered by their fourth position: 8, 12,
        ' 13.
        ResultGenArray(69, 1) = Result(2)
        ResultGenArray(69, 2) = Result(3)
        ResultGenArray(69, 3) = Result(7)
        ResultGenArray(69, 4) = Result(12)
        ResultGenArray(69, 5) = Result(13)
        ResultGenArray(69, 6) = Result(15)


        ResultGenArray(70, 1) = Result(2)
        ResultGenArray(70, 2) = Result(3)
        ResultGenArray(70, 3) = Result(7)
        ResultGenArray(70, 4) = Result(13)
        ResultGenArray(70, 5) = Result(26)
        ResultGenArray(70, 6) = Result(28)


        ResultGenArray(71, 1) = Result(2)
        ResultGenArray(71, 2) = Result(3)
        ResultGenArray(71, 3) = Result(11)
        ResultGenArray(71, 4) = Result(18)
        ResultGenArray(71, 5) = Result(27)
        ResultGenArray(71, 6) = Result(31)


        ResultGenArray(72, 1) = Result(2)
        ResultGenArray(72, 2) = Result(3)
        ResultGenArray(72, 3) = Result(14)
        ResultGenArray(72, 4) = Result(19)
        ResultGenArray(72, 5) = Result(22)
        ResultGenArray(72, 6) = Result(25)


        ' Row 73 keeps all six positions at 11 or below: 2, 4, 5, 6, 8, 11, with four of them
        ' packed between 4 and 8. With Result(k) = 5 * k the ticket is 10 20 25 30 40 55.
        ResultGenArray(73, 1) = Result(2)
        ResultGenArray(73, 2) = Result(4)
        ResultGenArray(73, 3) = Result(5)
        ResultGenArray(73, 4) = Result(6)
        ResultGenArray(73, 5) = Result(8)
        ResultGenArray(73, 6) = Result(11)


        ResultGenArray(74, 1) = Result(2)
        ResultGenArray(74, 2) = Result(4)
        ResultGenArray(74, 3) = Result(7)
        ResultGenArray(74, 4) = Result(14)
        ResultGenArray(74, 5) = Result(27)
        ResultGenArray(74, 6) = Result(32)


        ResultGenArray(75, 1) = Result(2)
        ResultGenArray(75, 2) = Result(4)
        ResultGenArray(75, 3) = Result(10)
        ResultGenArray(75, 4) = Result(16)
        ResultGenArray(75, 5) = Result(17)
        ResultGenArray(75, 6) = Result(25)


        ResultGenArray(76, 1) = Result(2)
        ResultGenArray(76, 2) = Result(4)
        ResultGenArray(76, 3) = Result(12)
        ResultGenArray(76, 4) = Result(14)
        ResultGenArray(76, 5) = Result(26)
        ResultGenArray(76, 6) = Result(28)


        ResultGenArray(77, 1) = Result(2)
        ResultGenArray(77, 2) = Result(4)
        ResultGenArray(77, 3) = Result(13)
        ResultGenArray(77, 4) = Result(19)
        ResultGenArray(77, 5) = Result(21)
        ResultGenArray(77, 6) = Result(31)


        ResultGenArray(78, 1) = Result(2)
        ResultGenArray(78, 2) = Result(4)
        ResultGenArray(78, 3) = Result(18)
        ResultGenArray(78, 4) = Result(22)
        ResultGenArray(78, 5) = Result(23)
        ResultGenArray(78, 6) = Result(29)


        ResultGenArray(79, 1) = Result(2)
        ResultGenArray(79, 2) = Result(5)
        ResultGenArray(79, 3) = Result(7)
        ResultGenArray(79, 4) = Result(9)
        ResultGenArray(79, 5) = Result(25)
        ResultGenArray(79, 6) = Result(31)


        ' Rows 80 and 81 share their first four positions, 2, 5, 9 and 10, and split only at
        ' column 5, with 12 against 15. That fifth position sets their order. When Result has no
        ' repeats, the two tickets hold four numbers in common.
        ResultGenArray(80, 1) = Result(2)
        ResultGenArray(80, 2) = Result(5)
        ResultGenArray(80, 3) = Result(9)
        ResultGenArray(80, 4) = Result(10)
        ResultGenArray(80, 5) = Result(12)
        ResultGenArray(80, 6) = Result(24)


        ' Row 81 ends in position 28 where row 80 ends in 24. Worked example with Result(k) = k +
        ' 1: row 80 reads 3 6 10 11 13 25 and row 81 reads 3 6 10 11 16 29.
        ResultGenArray(81, 1) = Result(2)
        ResultGenArray(81, 2) = Result(5)
        ResultGenArray(81, 3) = Result(9)
        ResultGenArray(81, 4) = Result(10)
        ResultGenArray(81, 5) = Result(15)
        ResultGenArray(81, 6) = Result(28)


        ResultGenArray(82, 1) = Result(2)
        ResultGenArray(82, 2) = Result(5)
        ResultGenArray(82, 3) = Result(13)
        ResultGenArray(82, 4) = Result(16)
        ResultGenArray(82, 5) = Result(22)
        ResultGenArray(82, 6) = Result(27)


        ResultGenArray(83, 1) = Result(2)
        ResultGenArray(83, 2) = Result(5)
        ResultGenArray(83, 3) = Result(14)
        ResultGenArray(83, 4) = Result(17)
        ResultGenArray(83, 5) = Result(18)
        ResultGenArray(83, 6) = Result(30)


        ResultGenArray(84, 1) = Result(2)
        ResultGenArray(84, 2) = Result(5)
        ResultGenArray(84, 3) = Result(19)
        ResultGenArray(84, 4) = Result(20)
        ResultGenArray(84, 5) = Result(23)
        ResultGenArray(84, 6) = Result(32)


        ResultGenArray(85, 1) = Result(2)
        ResultGenArray(85, 2) = Result(6)
        ResultGenArray(85, 3) = Result(7)
        ResultGenArray(85, 4) = Result(21)
        ResultGenArray(85, 5) = Result(22)
        ResultGenArray(85, 6) = Result(30)


        ResultGenArray(86, 1) = Result(2)
        ResultGenArray(86, 2) = Result(6)
        ResultGenArray(86, 3) = Result(9)
        ResultGenArray(86, 4) = Result(16)
        ResultGenArray(86, 5) = Result(18)
        ResultGenArray(86, 6) = Result(19)


        ResultGenArray(87, 1) = Result(2)
        ResultGenArray(87, 2) = Result(6)
        ResultGenArray(87, 3) = Result(10)
        ResultGenArray(87, 4) = Result(14)
        ResultGenArray(87, 5) = Result(23)
        ResultGenArray(87, 6) = Result(31)


        ' Rows 88 and 89 share positions 2, 6, 23 and 31 but differ in columns 3 and 5. Row 88
        ' holds 12 and 26 there, and row 89 holds 15 and 24. Column 3 orders them, 12 before 15.
        ResultGenArray(88, 1) = Result(2)
        ResultGenArray(88, 2) = Result(6)
        ResultGenArray(88, 3) = Result(12)
        ResultGenArray(88, 4) = Result(23)
        ResultGenArray(88, 5) = Result(26)
        ResultGenArray(88, 6) = Result(31)


        ' With Result(k) = k + 5, row 88 reads 7 11 17 28 31 36 and row 89 reads 7 11 20 28 29 36.
        ' The shared numbers 7, 11, 28 and 36 come from positions 2, 6, 23 and 31.
        ResultGenArray(89, 1) = Result(2)
        ResultGenArray(89, 2) = Result(6)
        ResultGenArray(89, 3) = Result(15)
        ResultGenArray(89, 4) = Result(23)
        ResultGenArray(89, 5) = Result(24)
        ResultGenArray(89, 6) = Result(31)


        ResultGenArray(90, 1) = Result(2)
        ResultGenArray(90, 2) = Result(6)
        ResultGenArray(90, 3) = Result(20)
        ResultGenArray(90, 4) = Result(25)
        ResultGenArray(90, 5) = Result(27)
        ResultGenArray(90, 6) = Result(29)


        ResultGenArray(91, 1) = Result(2)
        ResultGenArray(91, 2) = Result(7)
        ResultGenArray(91, 3) = Result(10)
        ResultGenArray(91, 4) = Result(13)
        ResultGenArray(91, 5) = Result(18)
        ResultGenArray(91, 6) = Result(20)


        ResultGenArray(92, 1) = Result(2)
        ResultGenArray(92, 2) = Result(7)
        ResultGenArray(92, 3) = Result(11)
        ResultGenArray(92, 4) = Result(17)
        ResultGenArray(92, 5) = Result(19)
        ResultGenArray(92, 6) = Result(29)


        ResultGenArray(93, 1) = Result(2)
        ResultGenArray(93, 2) = Result(8)
        ResultGenArray(93, 3) = Result(9)
        ResultGenArray(93, 4) = Result(13)
        ResultGenArray(93, 5) = Result(14)
        ResultGenArray(93, 6) = Result(29)


        ResultGenArray(94, 1) = Result(2)
        ResultGenArray(94, 2) = Result(8)
        ResultGenArray(94, 3) = Result(10)
        ResultGenArray(94, 4) = Result(19)
        ResultGenArray(94, 5) = Result(27)
        ResultGenArray(94, 6) = Result(30)


        ResultGenArray(95, 1) = Result(2)
        ResultGenArray(95, 2) = Result(8)
        ResultGenArray(95, 3) = Result(15)
        ResultGenArray(95, 4) = Result(19)
        ResultGenArray(95, 5) = Result(21)
        ResultGenArray(95, 6) = Result(26)


        ResultGenArray(96, 1) = Result(2)
        ResultGenArray(96, 2) = Result(8)
        ResultGenArray(96, 3) = Result(17)
        ResultGenArray(96, 4) = Result(20)
        ResultGenArray(96, 5) = Result(22)
        ResultGenArray(96, 6) = Result(31)


        ResultGenArray(97, 1) = Result(2)
        ResultGenArray(97, 2) = Result(8)
        ResultGenArray(97, 3) = Result(18)
        ResultGenArray(97, 4) = Result(21)
        ResultGenArray(97, 5) = Result(25)
        ResultGenArray(97, 6) = Result(32)


        ResultGenArray(98, 1) = Result(2)
        ResultGenArray(98, 2) = Result(8)
        ResultGenArray(98, 3) = Result(19)
        ResultGenArray(98, 4) = Result(21)
        ResultGenArray(98, 5) = Result(24)
        ResultGenArray(98, 6) = Result(28)


        ' Row 99 holds positions 2, 9, 10, 11, 22 and 32, with a run of three from 9 to 11. With
        ' Result(k) = k + 20 it reads 22 29 30 31 42 52.
        ResultGenArray(99, 1) = Result(2)
        ResultGenArray(99, 2) = Result(9)
        ResultGenArray(99, 3) = Result(10)
        ResultGenArray(99, 4) = Result(11)
        ResultGenArray(99, 5) = Result(22)
        ResultGenArray(99, 6) = Result(32)


        ResultGenArray(100, 1) = Result(2)
        ResultGenArray(100, 2) = Result(9)
        ResultGenArray(100, 3) = Result(17)
        ResultGenArray(100, 4) = Result(21)
        ResultGenArray(100, 5) = Result(23)
        ResultGenArray(100, 6) = Result(27)


        ResultGenArray(101, 1) = Result(2)
        ResultGenArray(101, 2) = Result(11)
        ResultGenArray(101, 3) = Result(12)
        ResultGenArray(101, 4) = Result(26)
        ResultGenArray(101, 5) = Result(27)
        ResultGenArray(101, 6) = Result(32)


        ResultGenArray(102, 1) = Result(2)
        ResultGenArray(102, 2) = Result(11)
        ResultGenArray(102, 3) = Result(13)
        ResultGenArray(102, 4) = Result(23)
        ResultGenArray(102, 5) = Result(25)
        ResultGenArray(102, 6) = Result(30)


        ResultGenArray(103, 1) = Result(2)
        ResultGenArray(103, 2) = Result(11)
        ResultGenArray(103, 3) = Result(14)
        ResultGenArray(103, 4) = Result(16)
        ResultGenArray(103, 5) = Result(20)
        ResultGenArray(103, 6) = Result(21)


        ResultGenArray(104, 1) = Result(2)
        ResultGenArray(104, 2) = Result(11)
        ResultGenArray(104, 3) = Result(15)
        ResultGenArray(104, 4) = Result(24)
        ResultGenArray(104, 5) = Result(27)
        ResultGenArray(104, 6) = Result(32)


        ResultGenArray(105, 1) = Result(2)
        ResultGenArray(105, 2) = Result(12)
        ResultGenArray(105, 3) = Result(16)
        ResultGenArray(105, 4) = Result(20)
        ResultGenArray(105, 5) = Result(24)
        ResultGenArray(105, 6) = Result(30)


        ResultGenArray(106, 1) = Result(2)
        ResultGenArray(106, 2) = Result(12)
        ResultGenArray(106, 3) = Result(17)
        ResultGenArray(106, 4) = Result(22)
        ResultGenArray(106, 5) = Result(25)
        ResultGenArray(106, 6) = Result(28)


        ResultGenArray(107, 1) = Result(2)
        ResultGenArray(107, 2) = Result(15)
        ResultGenArray(107, 3) = Result(16)
        ResultGenArray(107, 4) = Result(20)
        ResultGenArray(107, 5) = Result(28)
        ResultGenArray(107, 6) = Result(30)


        ResultGenArray(108, 1) = Result(2)
        ResultGenArray(108, 2) = Result(15)
        ResultGenArray(108, 3) = Result(18)
        ResultGenArray(108, 4) = Result(26)
        ResultGenArray(108, 5) = Result(28)
        ResultGenArray(108, 6) = Result(29)


        ' Row 109 ends with four consecutive positions, 29 to 32. That still meets the strictly
        ' rising rule, and the ticket holds the last four numbers of Result.
        ResultGenArray(109, 1) = Result(2)
        ResultGenArray(109, 2) = Result(16)
        ResultGenArray(109, 3) = Result(29)
        ResultGenArray(109, 4) = Result(30)
        ResultGenArray(109, 5) = Result(31)
        ResultGenArray(109, 6) = Result(32)


        ResultGenArray(110, 1) = Result(2)
        ResultGenArray(110, 2) = Result(17)
        ResultGenArray(110, 3) = Result(22)
        ResultGenArray(110, 4) = Result(24)
        ResultGenArray(110, 5) = Result(25)
        ResultGenArray(110, 6) = Result(26)


        ' Rows 111 to 148 (38 rows) start with position 3. Position 3 also appears in row 1, rows
        ' 10 to 17 and rows 65 to 72. That gives 38 + 1 + 8 + 8 = 55 tickets for the number at
        ' Result(3). Second positions here run from 4 to 22.
        ResultGenArray(111, 1) = Result(3)
        ' Row 111 (positions 3, 4, 5, 22, 31, 32) starts with three consecutive positions and ends
        ' with two. With Result(k) = k it is 3 4 5 22 31 32, and with Result(k) = 2 * k it is 6 8
        ' 10 44 62 64.
        ResultGenArray(111, 2) = Result(4)
        ResultGenArray(111, 3) = Result(5)
        ResultGenArray(111, 4) = Result(22)
        ResultGenArray(111, 5) = Result(31)
        ResultGenArray(111, 6) = Result(32)


        ResultGenArray(112, 1) = Result(3)
        ResultGenArray(112, 2) = Result(4)
        ResultGenArray(112, 3) = Result(6)
        ResultGenArray(112, 4) = Result(14)
        ResultGenArray(112, 5) = Result(16)
        ResultGenArray(112, 6) = Result(29)


        ResultGenArray(113, 1) = Result(3)
        ResultGenArray(113, 2) = Result(4)
        ResultGenArray(113, 3) = Result(7)
        ResultGenArray(113, 4) = Result(17)
        ResultGenArray(113, 5) = Result(18)
        ResultGenArray(113, 6) = Result(21)


        ResultGenArray(114, 1) = Result(3)
        ResultGenArray(114, 2) = Result(4)
        ResultGenArray(114, 3) = Result(8)
        ResultGenArray(114, 4) = Result(13)
        ResultGenArray(114, 5) = Result(25)
        ResultGenArray(114, 6) = Result(27)


        ResultGenArray(115, 1) = Result(3)
        ResultGenArray(115, 2) = Result(4)
        ResultGenArray(115, 3) = Result(10)
        ResultGenArray(115, 4) = Result(11)
        ResultGenArray(115, 5) = Result(19)
        ResultGenArray(115, 6) = Result(23)


        ' Rows 116 and 117 share positions 3, 4, 18 and 19, in columns 1, 2, 4 and 5. They differ
        ' only in column 3 (12 against 15) and column 6 (24 against 28), and column 3 orders them.
        ResultGenArray(116, 1) = Result(3)
        ResultGenArray(116, 2) = Result(4)
        ResultGenArray(116, 3) = Result(12)
        ResultGenArray(116, 4) = Result(18)
        ResultGenArray(116, 5) = Result(19)
        ResultGenArray(116, 6) = Result(24)


        ResultGenArray(117, 1) = Result(3)
        ResultGenArray(117, 2) = Result(4)
        ResultGenArray(117, 3) = Result(15)
        ResultGenArray(117, 4) = Result(18)
        ResultGenArray(117, 5) = Result(19)
        ResultGenArray(117, 6) = Result(28)


        ResultGenArray(118, 1) = Result(3)
        ResultGenArray(118, 2) = Result(5)
        ResultGenArray(118, 3) = Result(6)
        ResultGenArray(118, 4) = Result(23)
        ResultGenArray(118, 5) = Result(27)
        ResultGenArray(118, 6) = Result(30)


        ResultGenArray(119, 1) = Result(3)
        ResultGenArray(119, 2) = Result(5)
        ResultGenArray(119, 3) = Result(7)
        ResultGenArray(119, 4) = Result(11)
        ResultGenArray(119, 5) = Result(13)
        ResultGenArray(119, 6) = Result(14)


        ResultGenArray(120, 1) = Result(3)
        ResultGenArray(120, 2) = Result(5)
        ResultGenArray(120, 3) = Result(8)
        ResultGenArray(120, 4) = Result(9)
        ResultGenArray(120, 5) = Result(17)
        ResultGenArray(120, 6) = Result(19)


        ResultGenArray(121, 1) = Result(3)
        ResultGenArray(121, 2) = Result(5)
        ResultGenArray(121, 3) = Result(12)
        ResultGenArray(121, 4) = Result(21)
        ResultGenArray(121, 5) = Result(28)
        ResultGenArray(121, 6) = Result(30)


        ResultGenArray(122, 1) = Result(3)
        ResultGenArray(122, 2) = Result(5)
        ResultGenArray(122, 3) = Result(16)
        ResultGenArray(122, 4) = Result(18)
        ResultGenArray(122, 5) = Result(20)
        ResultGenArray(122, 6) = Result(25)


        ResultGenArray(123, 1) = Result(3)
        ResultGenArray(123, 2) = Result(5)
        ResultGenArray(123, 3) = Result(21)
        ResultGenArray(123, 4) = Result(24)
        ResultGenArray(123, 5) = Result(26)
        ResultGenArray(123, 6) = Result(30)


        ResultGenArray(124, 1) = Result(3)
        ResultGenArray(124, 2) = Result(6)
        ResultGenArray(124, 3) = Result(7)
        ResultGenArray(124, 4) = Result(19)
        ResultGenArray(124, 5) = Result(20)
        ResultGenArray(124, 6) = Result(31)


        ResultGenArray(125, 1) = Result(3)
        ResultGenArray(125, 2) = Result(6)
        ResultGenArray(125, 3) = Result(8)
        ResultGenArray(125, 4) = Result(10)
        ResultGenArray(125, 5) = Result(18)
        ResultGenArray(125, 6) = Result(22)


        ResultGenArray(126, 1) = Result(3)
        ResultGenArray(126, 2) = Result(6)
        ResultGenArray(126, 3) = Result(9)
        ResultGenArray(126, 4) = Result(11)
        ResultGenArray(126, 5) = Result(21)
        ResultGenArray(126, 6) = Result(25)


        ' Rows 127 and 128 share positions 3, 6, 10 and 17, with 17 in column 5 of both. They
        ' differ in column 4 (12 against 15) and column 6 (26 against 24), and column 4 decides
        ' their order.
        ResultGenArray(127, 1) = Result(3)
        ResultGenArray(127, 2) = Result(6)
        ResultGenArray(127, 3) = Result(10)
        ResultGenArray(127, 4) = Result(12)
        ResultGenArray(127, 5) = Result(17)
        ResultGenArray(127, 6) = Result(26)


        ' Row 128 is 3, 6, 10, 15, 17, 24. With Result(k) = k + 2 it reads 5 8 12 17 19 26.
        ResultGenArray(128, 1) = Result(3)
        ResultGenArray(128, 2) = Result(6)
        ResultGenArray(128, 3) = Result(10)
        ResultGenArray(128, 4) = Result(15)
        ResultGenArray(128, 5) = Result(17)
        ResultGenArray(128, 6) = Result(24)


        ResultGenArray(129, 1) = Result(3)
        ResultGenArray(129, 2) = Result(7)
        ResultGenArray(129, 3) = Result(9)
        ResultGenArray(129, 4) = Result(22)
        ResultGenArray(129, 5) = Result(27)
        ResultGenArray(129, 6) = Result(29)


        ResultGenArray(130, 1) = Result(3)
        ResultGenArray(130, 2) = Result(7)
        ResultGenArray(130, 3) = Result(10)
        ResultGenArray(130, 4) = Result(25)
        ResultGenArray(130, 5) = Result(30)
        ResultGenArray(130, 6) = Result(32)


        ResultGenArray(131, 1) = Result(3)
        ResultGenArray(131, 2) = Result(8)
        ResultGenArray(131, 3) = Result(11)
        ResultGenArray(131, 4) = Result(20)
        ResultGenArray(131, 5) = Result(29)
        ResultGenArray(131, 6) = Result(32)


        ResultGenArray(132, 1) = Result(3)
        ResultGenArray(132, 2) = Result(8)
        ResultGenArray(132, 3) = Result(14)
        ResultGenArray(132, 4) = Result(15)
        ResultGenArray(132, 5) = Result(16)
        ResultGenArray(132, 6) = Result(26)


        ' Rows 132 to 134 share the prefix 3, 8, 14, and the row order is decided by the fourth
        ' position: 15, 16, 21.
        ResultGenArray(133, 1) = Result(3)
        ResultGenArray(133, 2) = Result(8)
        ResultGenArray(133, 3) = Result(14)
        ResultGenArray(133, 4) = Result(16)
        ResultGenArray(133, 5) = Result(24)
        ResultGenArray(133, 6) = Result(28)


        ResultGenArray(134, 1) = Result(3)
        ResultGenArray(134, 2) = Result(8)
        ResultGenArray(134, 3) = Result(14)
        ResultGenArray(134, 4) = Result(21)
        ResultGenArray(134, 5) = Result(30)
        ResultGenArray(134, 6) = Result(31)


        ResultGenArray(135, 1) = Result(3)
        ResultGenArray(135, 2) = Result(9)
        ResultGenArray(135, 3) = Result(10)
        ResultGenArray(135, 4) = Result(13)
        ResultGenArray(135, 5) = Result(16)
        ResultGenArray(135, 6) = Result(31)


        ' Rows 136 and 137 share positions 3, 9, 11 and 23. Position 23 sits in column 5 of row
        ' 136 but in column 4 of row 137, because row 136 puts 12 before it. Column 4 orders the
        ' pair, 12 before 23.
        ResultGenArray(136, 1) = Result(3)
        ResultGenArray(136, 2) = Result(9)
        ResultGenArray(136, 3) = Result(11)
        ResultGenArray(136, 4) = Result(12)
        ResultGenArray(136, 5) = Result(23)
        ResultGenArray(136, 6) = Result(28)


        ResultGenArray(137, 1) = Result(3)
        ResultGenArray(137, 2) = Result(9)
        ResultGenArray(137, 3) = Result(11)
        ResultGenArray(137, 4) = Result(23)
        ResultGenArray(137, 5) = Result(24)
        ResultGenArray(137, 6) = Result(26)


        ResultGenArray(138, 1) = Result(3)
        ResultGenArray(138, 2) = Result(9)
        ResultGenArray(138, 3) = Result(14)
        ResultGenArray(138, 4) = Result(18)
        ResultGenArray(138, 5) = Result(23)
        ResultGenArray(138, 6) = Result(32)


        ResultGenArray(139, 1) = Result(3)
        ResultGenArray(139, 2) = Result(10)
        ResultGenArray(139, 3) = Result(14)
        ResultGenArray(139, 4) = Result(17)
        ResultGenArray(139, 5) = Result(20)
        ResultGenArray(139, 6) = Result(27)


        ResultGenArray(140, 1) = Result(3)
        ResultGenArray(140, 2) = Result(11)
        ResultGenArray(140, 3) = Result(16)
        ResultGenArray(140, 4) = Result(17)
        ResultGenArray(140, 5) = Result(22)
        ResultGenArray(140, 6) = Result(30)


        ResultGenArray(141, 1) = Result(3)
        ResultGenArray(141, 2) = Result(12)
        ResultGenArray(141, 3) = Result(25)
        ResultGenArray(141, 4) = Result(26)
        ResultGenArray(141, 5) = Result(28)
        ResultGenArray(141, 6) = Result(31)


        ResultGenArray(142, 1) = Result(3)
        ResultGenArray(142, 2) = Result(13)
        ResultGenArray(142, 3) = Result(18)
        ResultGenArray(142, 4) = Result(19)
        ResultGenArray(142, 5) = Result(29)
        ResultGenArray(142, 6) = Result(30)


        ' Row 143 ends in four consecutive positions, 20 to 23, after 3 and 13. With Result(k) = k
        ' + 2 it reads 5 15 22 23 24 25.
        ResultGenArray(143, 1) = Result(3)
        ResultGenArray(143, 2) = Result(13)
        ResultGenArray(143, 3) = Result(20)
        ResultGenArray(143, 4) = Result(21)
        ResultGenArray(143, 5) = Result(22)
        ResultGenArray(143, 6) = Result(23)


        ResultGenArray(144, 1) = Result(3)
        ResultGenArray(144, 2) = Result(15)
        ResultGenArray(144, 3) = Result(20)
        ResultGenArray(144, 4) = Result(26)
        ResultGenArray(144, 5) = Result(29)
        ResultGenArray(144, 6) = Result(32)


        ResultGenArray(145, 1) = Result(3)
        ResultGenArray(145, 2) = Result(16)
        ResultGenArray(145, 3) = Result(19)
        ResultGenArray(145, 4) = Result(21)
        ResultGenArray(145, 5) = Result(27)
        ResultGenArray(145, 6) = Result(32)


        ResultGenArray(146, 1) = Result(3)
        ResultGenArray(146, 2) = Result(17)
        ResultGenArray(146, 3) = Result(23)
        ResultGenArray(146, 4) = Result(25)
        ResultGenArray(146, 5) = Result(29)
        ResultGenArray(146, 6) = Result(31)


        ResultGenArray(147, 1) = Result(3)
        ResultGenArray(147, 2) = Result(20)
        ResultGenArray(147, 3) = Result(24)
        ResultGenArray(147, 4) = Result(28)
        ResultGenArray(147, 5) = Result(29)
        ResultGenArray(147, 6) = Result(32)


        ResultGenArray(148, 1) = Result(3)
        ResultGenArray(148, 2) = Result(22)
        ResultGenArray(148, 3) = Result(24)
        ResultGenArray(148, 4) = Result(26)
        ResultGenArray(148, 5) = Result(27)
        ResultGenArray(148, 6) = Result(28)


        ' Rows 149 to 180 (32 rows) start with position 4, with second positions from 5 to 16.
        ResultGenArray(149, 1) = Result(4)
        ' Position 4 lands in 55 tickets. It is in column 1 of the 32 rows here, in column 2 of 20
        ' rows (rows 18 to 24, 73 to 78 and 111 to 117) and in column 3 of rows 2, 10 and 65. It
        ' never sits further right, since no row starts with positions 1, 2, 3, 4.
        ResultGenArray(149, 2) = Result(5)
        ResultGenArray(149, 3) = Result(7)
        ResultGenArray(149, 4) = Result(16)
        ResultGenArray(149, 5) = Result(19)
        ResultGenArray(149, 6) = Result(30)


        ResultGenArray(150, 1) = Result(4)
        ResultGenArray(150, 2) = Result(5)
        ResultGenArray(150, 3) = Result(9)
        ResultGenArray(150, 4) = Result(10)
        ResultGenArray(150, 5) = Result(18)
        ResultGenArray(150, 6) = Result(27)


        ResultGenArray(151, 1) = Result(4)
        ResultGenArray(151, 2) = Result(5)
        ResultGenArray(151, 3) = Result(12)
        ResultGenArray(151, 4) = Result(23)
        ResultGenArray(151, 5) = Result(26)
        ResultGenArray(151, 6) = Result(29)


        ResultGenArray(152, 1) = Result(4)
        ResultGenArray(152, 2) = Result(5)
        ResultGenArray(152, 3) = Result(13)
        ResultGenArray(152, 4) = Result(17)
        ResultGenArray(152, 5) = Result(20)
        ResultGenArray(152, 6) = Result(29)


        ResultGenArray(153, 1) = Result(4)
        ResultGenArray(153, 2) = Result(5)
        ResultGenArray(153, 3) = Result(14)
        ResultGenArray(153, 4) = Result(21)
        ResultGenArray(153, 5) = Result(23)
        ResultGenArray(153, 6) = Result(25)


        ResultGenArray(154, 1) = Result(4)
        ResultGenArray(154, 2) = Result(5)
        ResultGenArray(154, 3) = Result(15)
        ResultGenArray(154, 4) = Result(23)
        ResultGenArray(154, 5) = Result(24)
        ResultGenArray(154, 6) = Result(29)


        ' Row 155 uses positions 4, 6, 7, 9, 13 and 23. With Result(k) = 2 * k + 1 it reads 9 13
        ' 15 19 27 47.
        ResultGenArray(155, 1) = Result(4)
        ResultGenArray(155, 2) = Result(6)
        ResultGenArray(155, 3) = Result(7)
        ResultGenArray(155, 4) = Result(9)
        ResultGenArray(155, 5) = Result(13)
        ResultGenArray(155, 6) = Result(23)


        ResultGenArray(156, 1) = Result(4)
        ResultGenArray(156, 2) = Result(6)
        ResultGenArray(156, 3) = Result(10)
        ResultGenArray(156, 4) = Result(20)
        ResultGenArray(156, 5) = Result(21)
        ResultGenArray(156, 6) = Result(32)


        ResultGenArray(157, 1) = Result(4)
        ResultGenArray(157, 2) = Result(6)
        ResultGenArray(157, 3) = Result(15)
        ResultGenArray(157, 4) = Result(21)
        ResultGenArray(157, 5) = Result(22)
        ResultGenArray(157, 6) = Result(26)


        ResultGenArray(158, 1) = Result(4)
        ResultGenArray(158, 2) = Result(6)
        ResultGenArray(158, 3) = Result(17)
        ResultGenArray(158, 4) = Result(19)
        ResultGenArray(158, 5) = Result(22)
        ResultGenArray(158, 6) = Result(27)


        ResultGenArray(159, 1) = Result(4)
        ResultGenArray(159, 2) = Result(6)
        ResultGenArray(159, 3) = Result(18)
        ResultGenArray(159, 4) = Result(25)
        ResultGenArray(159, 5) = Result(30)
        ResultGenArray(159, 6) = Result(31)


        ResultGenArray(160, 1) = Result(4)
        ResultGenArray(160, 2) = Result(6)
        ResultGenArray(160, 3) = Result(21)
        ResultGenArray(160, 4) = Result(22)
        ResultGenArray(160, 5) = Result(24)
        ResultGenArray(160, 6) = Result(28)


        ResultGenArray(161, 1) = Result(4)
        ResultGenArray(161, 2) = Result(7)
        ResultGenArray(161, 3) = Result(8)
        ResultGenArray(161, 4) = Result(10)
        ResultGenArray(161, 5) = Result(29)
        ResultGenArray(161, 6) = Result(31)


        ' Rows 162 and 163 share four positions, 4, 7, 11 and 16, with 16 in column 5 of both.
        ' They differ at column 4 (12 against 15) and column 6 (26 against 24).
        ResultGenArray(162, 1) = Result(4)
        ResultGenArray(162, 2) = Result(7)
        ResultGenArray(162, 3) = Result(11)
        ResultGenArray(162, 4) = Result(12)
        ResultGenArray(162, 5) = Result(16)
        ResultGenArray(162, 6) = Result(26)


        ' Rows 162 to 164 share the prefix 4, 7, 11 and are ordered by the fourth position: 12,
        ' 15, 20.
        ResultGenArray(163, 1) = Result(4)
        ResultGenArray(163, 2) = Result(7)
        ResultGenArray(163, 3) = Result(11)
        ResultGenArray(163, 4) = Result(15)
        ResultGenArray(163, 5) = Result(16)
        ResultGenArray(163, 6) = Result(24)


        ResultGenArray(164, 1) = Result(4)
        ResultGenArray(164, 2) = Result(7)
        ResultGenArray(164, 3) = Result(11)
        ResultGenArray(164, 4) = Result(20)
        ResultGenArray(164, 5) = Result(22)
        ResultGenArray(164, 6) = Result(25)


        ResultGenArray(165, 1) = Result(4)
        ResultGenArray(165, 2) = Result(8)
        ResultGenArray(165, 3) = Result(9)
        ResultGenArray(165, 4) = Result(16)
        ResultGenArray(165, 5) = Result(21)
        ResultGenArray(165, 6) = Result(22)


        ResultGenArray(166, 1) = Result(4)
        ResultGenArray(166, 2) = Result(8)
        ResultGenArray(166, 3) = Result(12)
        ResultGenArray(166, 4) = Result(17)
        ResultGenArray(166, 5) = Result(24)
        ResultGenArray(166, 6) = Result(32)


        ' Row 167 (positions 4, 8, 14, 18, 19, 20) ends in a run of three positions. With
        ' Result(k) = k + 30 it reads 34 38 44 48 49 50.
        ResultGenArray(167, 1) = Result(4)
        ResultGenArray(167, 2) = Result(8)
        ResultGenArray(167, 3) = Result(14)
        ResultGenArray(167, 4) = Result(18)
        ResultGenArray(167, 5) = Result(19)
        ResultGenArray(167, 6) = Result(20)


        ResultGenArray(168, 1) = Result(4)
        ResultGenArray(168, 2) = Result(8)
        ResultGenArray(168, 3) = Result(15)
        ResultGenArray(168, 4) = Result(17)
        ResultGenArray(168, 5) = Result(28)
        ResultGenArray(168, 6) = Result(32)


        ResultGenArray(169, 1) = Result(4)
        ResultGenArray(169, 2) = Result(8)
        ResultGenArray(169, 3) = Result(17)
        ResultGenArray(169, 4) = Result(23)
        ResultGenArray(169, 5) = Result(30)
        ResultGenArray(169, 6) = Result(32)


        ResultGenArray(170, 1) = Result(4)
        ResultGenArray(170, 2) = Result(9)
        ResultGenArray(170, 3) = Result(11)
        ResultGenArray(170, 4) = Result(14)
        ResultGenArray(170, 5) = Result(17)
        ResultGenArray(170, 6) = Result(31)


        ResultGenArray(171, 1) = Result(4)
        ResultGenArray(171, 2) = Result(9)
        ResultGenArray(171, 3) = Result(12)
        ResultGenArray(171, 4) = Result(15)
        ResultGenArray(171, 5) = Result(25)
        ResultGenArray(171, 6) = Result(30)


        ResultGenArray(172, 1) = Result(4)
        ResultGenArray(172, 2) = Result(9)
        ResultGenArray(172, 3) = Result(19)
        ResultGenArray(172, 4) = Result(25)
        ResultGenArray(172, 5) = Result(29)
        ResultGenArray(172, 6) = Result(32)


        ResultGenArray(173, 1) = Result(4)
        ResultGenArray(173, 2) = Result(9)
        ResultGenArray(173, 3) = Result(25)
        ResultGenArray(173, 4) = Result(26)
        ResultGenArray(173, 5) = Result(28)
        ResultGenArray(173, 6) = Result(30)


        ResultGenArray(174, 1) = Result(4)
        ResultGenArray(174, 2) = Result(10)
        ResultGenArray(174, 3) = Result(12)
        ResultGenArray(174, 4) = Result(20)
        ResultGenArray(174, 5) = Result(27)
        ResultGenArray(174, 6) = Result(28)


        ResultGenArray(175, 1) = Result(4)
        ResultGenArray(175, 2) = Result(10)
        ResultGenArray(175, 3) = Result(13)
        ResultGenArray(175, 4) = Result(14)
        ResultGenArray(175, 5) = Result(22)
        ResultGenArray(175, 6) = Result(30)


        ResultGenArray(176, 1) = Result(4)
        ResultGenArray(176, 2) = Result(10)
        ResultGenArray(176, 3) = Result(20)
        ResultGenArray(176, 4) = Result(24)
        ResultGenArray(176, 5) = Result(26)
        ResultGenArray(176, 6) = Result(27)


        ResultGenArray(177, 1) = Result(4)
        ResultGenArray(177, 2) = Result(11)
        ResultGenArray(177, 3) = Result(13)
        ResultGenArray(177, 4) = Result(16)
        ResultGenArray(177, 5) = Result(18)
        ResultGenArray(177, 6) = Result(32)


        ResultGenArray(178, 1) = Result(4)
        ResultGenArray(178, 2) = Result(11)
        ResultGenArray(178, 3) = Result(21)
        ResultGenArray(178, 4) = Result(27)
        ResultGenArray(178, 5) = Result(29)
        ResultGenArray(178, 6) = Result(30)


        ResultGenArray(179, 1) = Result(4)
        ResultGenArray(179, 2) = Result(12)
        ResultGenArray(179, 3) = Result(13)
        ResultGenArray(179, 4) = Result(24)
        ResultGenArray(179, 5) = Result(26)
        ResultGenArray(179, 6) = Result(31)


        ResultGenArray(180, 1) = Result(4)
        ResultGenArray(180, 2) = Result(16)
        ResultGenArray(180, 3) = Result(20)
        ResultGenArray(180, 4) = Result(23)
        ResultGenArray(180, 5) = Result(27)
        ResultGenArray(180, 6) = Result(31)


        ' Rows 181 to 205 (25 rows) start with position 5, with second positions from 6 to 16.
        ResultGenArray(181, 1) = Result(5)
        ' Position 5 lands in 56 tickets. It is in column 1 of the 25 rows here, in column 2 of 25
        ' rows (rows 25 to 31, 79 to 84, 118 to 123 and 149 to 154) and in column 3 of rows 3, 11,
        ' 18, 66, 73 and 111. The table has 1812 cells over 32 positions, an average of 56.625, so
        ' positions 4 and 5 sit just below it.
        ResultGenArray(181, 2) = Result(6)
        ResultGenArray(181, 3) = Result(7)
        ResultGenArray(181, 4) = Result(18)
        ResultGenArray(181, 5) = Result(29)
        ResultGenArray(181, 6) = Result(32)


        ResultGenArray(182, 1) = Result(5)
        ResultGenArray(182, 2) = Result(6)
        ResultGenArray(182, 3) = Result(9)
        ResultGenArray(182, 4) = Result(14)
        ResultGenArray(182, 5) = Result(20)
        ResultGenArray(182, 6) = Result(22)


        ResultGenArray(183, 1) = Result(5)
        ResultGenArray(183, 2) = Result(6)
        ResultGenArray(183, 3) = Result(10)
        ResultGenArray(183, 4) = Result(13)
        ResultGenArray(183, 5) = Result(19)
        ResultGenArray(183, 6) = Result(25)


        ResultGenArray(184, 1) = Result(5)
        ResultGenArray(184, 2) = Result(6)
        ResultGenArray(184, 3) = Result(12)
        ResultGenArray(184, 4) = Result(13)
        ResultGenArray(184, 5) = Result(18)
        ResultGenArray(184, 6) = Result(24)


        ResultGenArray(185, 1) = Result(5)
        ResultGenArray(185, 2) = Result(6)
        ResultGenArray(185, 3) = Result(13)
        ResultGenArray(185, 4) = Result(15)
        ResultGenArray(185, 5) = Result(18)
        ResultGenArray(185, 6) = Result(28)


        ResultGenArray(186, 1) = Result(5)
        ResultGenArray(186, 2) = Result(6)
        ResultGenArray(186, 3) = Result(16)
        ResultGenArray(186, 4) = Result(17)
        ResultGenArray(186, 5) = Result(21)
        ResultGenArray(186, 6) = Result(31)


        ' Rows 187 to 189 share the prefix 5, 7, 8 and are ordered by the fourth position: 12, 20
        ' and 22. Row 187 also holds 22, in column 5, so rows 187 and 189 have four positions in
        ' common: 5, 7, 8 and 22.
        ResultGenArray(187, 1) = Result(5)
        ResultGenArray(187, 2) = Result(7)
        ResultGenArray(187, 3) = Result(8)
        ResultGenArray(187, 4) = Result(12)
        ResultGenArray(187, 5) = Result(22)
        ResultGenArray(187, 6) = Result(28)


        ' Row 188 (5, 7, 8, 20, 21, 27) shares only the prefix with its two neighbours. With
        ' Result(k) = k + 4 it reads 9 11 12 24 25 31.
        ResultGenArray(188, 1) = Result(5)
        ResultGenArray(188, 2) = Result(7)
        ResultGenArray(188, 3) = Result(8)
        ResultGenArray(188, 4) = Result(20)
        ResultGenArray(188, 5) = Result(21)
        ResultGenArray(188, 6) = Result(27)


        ' Row 189 (5, 7, 8, 22, 24, 26) ends in positions that rise by two from 22. With Result(k)
        ' = 2 * k it reads 10 14 16 44 48 52.
        ResultGenArray(189, 1) = Result(5)
        ResultGenArray(189, 2) = Result(7)
        ResultGenArray(189, 3) = Result(8)
        ResultGenArray(189, 4) = Result(22)
        ResultGenArray(189, 5) = Result(24)
        ResultGenArray(189, 6) = Result(26)


        ResultGenArray(190, 1) = Result(5)
        ResultGenArray(190, 2) = Result(7)
        ResultGenArray(190, 3) = Result(10)
        ResultGenArray(190, 4) = Result(17)
        ResultGenArray(190, 5) = Result(22)
        ResultGenArray(190, 6) = Result(23)


        ResultGenArray(191, 1) = Result(5)
        ResultGenArray(191, 2) = Result(8)
        ResultGenArray(191, 3) = Result(10)
        ResultGenArray(191, 4) = Result(14)
        ResultGenArray(191, 5) = Result(16)
        ResultGenArray(191, 6) = Result(32)


        ResultGenArray(192, 1) = Result(5)
        ResultGenArray(192, 2) = Result(8)
        ResultGenArray(192, 3) = Result(13)
        ResultGenArray(192, 4) = Result(18)
        ResultGenArray(192, 5) = Result(23)
        ResultGenArray(192, 6) = Result(31)


        ResultGenArray(193, 1) = Result(5)
        ResultGenArray(193, 2) = Result(8)
        ResultGenArray(193, 3) = Result(22)
        ResultGenArray(193, 4) = Result(25)
        ResultGenArray(193, 5) = Result(29)
        ResultGenArray(193, 6) = Result(30)


        ResultGenArray(194, 1) = Result(5)
        ResultGenArray(194, 2) = Result(9)
        ResultGenArray(194, 3) = Result(11)
        ResultGenArray(194, 4) = Result(16)
        ResultGenArray(194, 5) = Result(23)
        ResultGenArray(194, 6) = Result(29)


        ResultGenArray(195, 1) = Result(5)
        ResultGenArray(195, 2) = Result(9)
        ResultGenArray(195, 3) = Result(13)
        ResultGenArray(195, 4) = Result(21)
        ResultGenArray(195, 5) = Result(30)
        ResultGenArray(195, 6) = Result(32)


        ResultGenArray(196, 1) = Result(5)
        ResultGenArray(196, 2) = Result(10)
        ResultGenArray(196, 3) = Result(11)
        ResultGenArray(196, 4) = Result(20)
        ResultGenArray(196, 5) = Result(30)
        ResultGenArray(196, 6) = Result(31)


        ResultGenArray(197, 1) = Result(5)
        ResultGenArray(197, 2) = Result(11)
        ResultGenArray(197, 3) = Result(15)
        ResultGenArray(197, 4) = Result(17)
        ResultGenArray(197, 5) = Result(26)
        ResultGenArray(197, 6) = Result(31)


        ' Rows 198 and 199 share the prefix 5, 11, 17 and are ordered by column 4, 24 before 25.
        ' Row 198 ends in 28 and 31 and row 199 in 27 and 32, so the pair shares exactly three
        ' positions.
        ResultGenArray(198, 1) = Result(5)
        ResultGenArray(198, 2) = Result(11)
        ResultGenArray(198, 3) = Result(17)
        ResultGenArray(198, 4) = Result(24)
        ResultGenArray(198, 5) = Result(28)
        ResultGenArray(198, 6) = Result(31)


        ResultGenArray(199, 1) = Result(5)
        ResultGenArray(199, 2) = Result(11)
        ResultGenArray(199, 3) = Result(17)
        ResultGenArray(199, 4) = Result(25)
        ResultGenArray(199, 5) = Result(27)
        ResultGenArray(199, 6) = Result(32)


        ResultGenArray(200, 1) = Result(5)
        ResultGenArray(200, 2) = Result(11)
        ResultGenArray(200, 3) = Result(18)
        ResultGenArray(200, 4) = Result(19)
        ResultGenArray(200, 5) = Result(21)
        ResultGenArray(200, 6) = Result(22)


        ResultGenArray(201, 1) = Result(5)
        ResultGenArray(201, 2) = Result(12)
        ResultGenArray(201, 3) = Result(14)
        ResultGenArray(201, 4) = Result(19)
        ResultGenArray(201, 5) = Result(20)
        ResultGenArray(201, 6) = Result(26)


        ' Rows 201 to 203 share the prefix 5, 14 or 5, 12 and differ only in later positions. A
        ' reordering must keep them in ascending order of their full position lists.
        ResultGenArray(202, 1) = Result(5)
        ResultGenArray(202, 2) = Result(14)
        ResultGenArray(202, 3) = Result(15)
        ResultGenArray(202, 4) = Result(19)
        ResultGenArray(202, 5) = Result(20)
        ResultGenArray(202, 6) = Result(24)


        ResultGenArray(203, 1) = Result(5)
        ResultGenArray(203, 2) = Result(14)
        ResultGenArray(203, 3) = Result(19)
        ResultGenArray(203, 4) = Result(27)
        ResultGenArray(203, 5) = Result(29)
        ResultGenArray(203, 6) = Result(31)


        ResultGenArray(204, 1) = Result(5)
        ResultGenArray(204, 2) = Result(15)
        ResultGenArray(204, 3) = Result(16)
        ResultGenArray(204, 4) = Result(25)
        ResultGenArray(204, 5) = Result(26)
        ResultGenArray(204, 6) = Result(27)


        ResultGenArray(205, 1) = Result(5)
        ResultGenArray(205, 2) = Result(16)
        ResultGenArray(205, 3) = Result(24)
        ResultGenArray(205, 4) = Result(25)
        ResultGenArray(205, 5) = Result(27)
        ResultGenArray(205, 6) = Result(28)


        ' Rows 206 to 224 (19 rows) start with position 6, with second positions from 7 to 19.
        ResultGenArray(206, 1) = Result(6)
        ' Row 206 is 6, 7, 8, 14, 17, 25 and opens with three consecutive positions, like rows 65,
        ' 111 and 181. With Result(k) = k it reads 6 7 8 14 17 25.
        ResultGenArray(206, 2) = Result(7)
        ResultGenArray(206, 3) = Result(8)
        ResultGenArray(206, 4) = Result(14)
        ResultGenArray(206, 5) = Result(17)
        ResultGenArray(206, 6) = Result(25)


        ResultGenArray(207, 1) = Result(6)
        ResultGenArray(207, 2) = Result(7)
        ResultGenArray(207, 3) = Result(10)
        ResultGenArray(207, 4) = Result(11)
        ResultGenArray(207, 5) = Result(16)
        ResultGenArray(207, 6) = Result(27)


        ResultGenArray(208, 1) = Result(6)
        ResultGenArray(208, 2) = Result(7)
        ResultGenArray(208, 3) = Result(12)
        ResultGenArray(208, 4) = Result(20)
        ResultGenArray(208, 5) = Result(26)
        ResultGenArray(208, 6) = Result(28)


        ResultGenArray(209, 1) = Result(6)
        ResultGenArray(209, 2) = Result(8)
        ResultGenArray(209, 3) = Result(9)
        ResultGenArray(209, 4) = Result(27)
        ResultGenArray(209, 5) = Result(31)
        ResultGenArray(209, 6) = Result(32)


        ResultGenArray(210, 1) = Result(6)
        ResultGenArray(210, 2) = Result(8)
        ResultGenArray(210, 3) = Result(12)
        ResultGenArray(210, 4) = Result(15)
        ResultGenArray(210, 5) = Result(27)
        ResultGenArray(210, 6) = Result(29)


        ResultGenArray(211, 1) = Result(6)
        ResultGenArray(211, 2) = Result(8)
        ResultGenArray(211, 3) = Result(13)
        ResultGenArray(211, 4) = Result(16)
        ResultGenArray(211, 5) = Result(20)
        ResultGenArray(211, 6) = Result(30)


        ResultGenArray(212, 1) = Result(6)
        ResultGenArray(212, 2) = Result(8)
        ResultGenArray(212, 3) = Result(19)
        ResultGenArray(212, 4) = Result(21)
        ResultGenArray(212, 5) = Result(23)
        ResultGenArray(212, 6) = Result(29)


        ' Row 213 (positions 6, 8, 26, 27, 28, 29) ends in four consecutive positions, like rows
        ' 109 and 143. With Result(k) = k + 1 it reads 7 9 27 28 29 30.
        ResultGenArray(213, 1) = Result(6)
        ResultGenArray(213, 2) = Result(8)
        ResultGenArray(213, 3) = Result(26)
        ResultGenArray(213, 4) = Result(27)
        ResultGenArray(213, 5) = Result(28)
        ResultGenArray(213, 6) = Result(29)


        ResultGenArray(214, 1) = Result(6)
        ResultGenArray(214, 2) = Result(9)
        ResultGenArray(214, 3) = Result(10)
        ResultGenArray(214, 4) = Result(17)
        ResultGenArray(214, 5) = Result(29)
        ResultGenArray(214, 6) = Result(30)


        ResultGenArray(215, 1) = Result(6)
        ResultGenArray(215, 2) = Result(9)
        ResultGenArray(215, 3) = Result(15)
        ResultGenArray(215, 4) = Result(16)
        ResultGenArray(215, 5) = Result(24)
        ResultGenArray(215, 6) = Result(26)


        ResultGenArray(216, 1) = Result(6)
        ResultGenArray(216, 2) = Result(11)
        ResultGenArray(216, 3) = Result(13)
        ResultGenArray(216, 4) = Result(22)
        ResultGenArray(216, 5) = Result(29)
        ResultGenArray(216, 6) = Result(31)


        ' Rows 217 to 219 share the prefix 6, 11, 14 and are ordered by the fourth position: 15,
        ' 19 and 24. All three also hold position 30, in column 6 of rows 217 and 219 and in
        ' column 5 of row 218, so each pair of them shares four positions.
        ResultGenArray(217, 1) = Result(6)
        ResultGenArray(217, 2) = Result(11)
        ResultGenArray(217, 3) = Result(14)
        ResultGenArray(217, 4) = Result(15)
        ResultGenArray(217, 5) = Result(26)
        ResultGenArray(217, 6) = Result(30)


        ' Row 218 is the only one of rows 217 to 219 that ends in position 32, and so the only one
        ' of the three that reads Result(32). With Result(k) = k it reads 6 11 14 19 30 32.
        ResultGenArray(218, 1) = Result(6)
        ResultGenArray(218, 2) = Result(11)
        ResultGenArray(218, 3) = Result(14)
        ResultGenArray(218, 4) = Result(19)
        ResultGenArray(218, 5) = Result(30)
        ResultGenArray(218, 6) = Result(32)


        ResultGenArray(219, 1) = Result(6)
        ResultGenArray(219, 2) = Result(11)
        ResultGenArray(219, 3) = Result(14)
        ResultGenArray(219, 4) = Result(24)
        ResultGenArray(219, 5) = Result(28)
        ResultGenArray(219, 6) = Result(30)


        ResultGenArray(220, 1) = Result(6)
        ResultGenArray(220, 2) = Result(11)
        ResultGenArray(220, 3) = Result(17)
        ResultGenArray(220, 4) = Result(18)
        ResultGenArray(220, 5) = Result(20)
        ResultGenArray(220, 6) = Result(23)


        ResultGenArray(221, 1) = Result(6)
        ResultGenArray(221, 2) = Result(12)
        ResultGenArray(221, 3) = Result(19)
        ResultGenArray(221, 4) = Result(25)
        ResultGenArray(221, 5) = Result(28)
        ResultGenArray(221, 6) = Result(32)


        ResultGenArray(222, 1) = Result(6)
        ResultGenArray(222, 2) = Result(13)
        ResultGenArray(222, 3) = Result(14)
        ResultGenArray(222, 4) = Result(18)
        ResultGenArray(222, 5) = Result(21)
        ResultGenArray(222, 6) = Result(27)


        ResultGenArray(223, 1) = Result(6)
        ResultGenArray(223, 2) = Result(16)
        ResultGenArray(223, 3) = Result(22)
        ResultGenArray(223, 4) = Result(23)
        ResultGenArray(223, 5) = Result(25)
        ResultGenArray(223, 6) = Result(32)


        ResultGenArray(224, 1) = Result(6)
        ResultGenArray(224, 2) = Result(19)
        ResultGenArray(224, 3) = Result(24)
        ResultGenArray(224, 4) = Result(25)
        ResultGenArray(224, 5) = Result(26)
        ResultGenArray(224, 6) = Result(32)


        ' Rows 225 to 243 (19 rows) start with position 7, with second positions from 8 to 19.
        ResultGenArray(225, 1) = Result(7)
        ' Row 225 opens with positions 7, 8 and 9 and then jumps to 11, 18 and 30. With Result(k)
        ' = 3 * k it reads 21 24 27 33 54 90.
        ResultGenArray(225, 2) = Result(8)
        ResultGenArray(225, 3) = Result(9)
        ResultGenArray(225, 4) = Result(11)
        ResultGenArray(225, 5) = Result(18)
        ResultGenArray(225, 6) = Result(30)


        ResultGenArray(226, 1) = Result(7)
        ResultGenArray(226, 2) = Result(8)
        ResultGenArray(226, 3) = Result(13)
        ResultGenArray(226, 4) = Result(19)
        ResultGenArray(226, 5) = Result(22)
        ResultGenArray(226, 6) = Result(32)


        ResultGenArray(227, 1) = Result(7)
        ResultGenArray(227, 2) = Result(9)
        ResultGenArray(227, 3) = Result(10)
        ResultGenArray(227, 4) = Result(14)
        ResultGenArray(227, 5) = Result(19)
        ResultGenArray(227, 6) = Result(21)


        ResultGenArray(228, 1) = Result(7)
        ResultGenArray(228, 2) = Result(9)
        ResultGenArray(228, 3) = Result(15)
        ResultGenArray(228, 4) = Result(17)
        ResultGenArray(228, 5) = Result(18)
        ResultGenArray(228, 6) = Result(26)


        ResultGenArray(229, 1) = Result(7)
        ResultGenArray(229, 2) = Result(9)
        ResultGenArray(229, 3) = Result(16)
        ResultGenArray(229, 4) = Result(17)
        ResultGenArray(229, 5) = Result(20)
        ResultGenArray(229, 6) = Result(32)


        ResultGenArray(230, 1) = Result(7)
        ResultGenArray(230, 2) = Result(9)
        ResultGenArray(230, 3) = Result(17)
        ResultGenArray(230, 4) = Result(18)
        ResultGenArray(230, 5) = Result(24)
        ResultGenArray(230, 6) = Result(28)


        ResultGenArray(231, 1) = Result(7)
        ResultGenArray(231, 2) = Result(10)
        ResultGenArray(231, 3) = Result(15)
        ResultGenArray(231, 4) = Result(26)
        ResultGenArray(231, 5) = Result(30)
        ResultGenArray(231, 6) = Result(32)


        ' Rows 231 and 232 share positions 7, 10, 30 and 32. Between them row 231 puts 15 and 26,
        ' and row 232 puts 24 and 28. Column 3 orders the pair, 15 before 24.
        ResultGenArray(232, 1) = Result(7)
        ResultGenArray(232, 2) = Result(10)
        ResultGenArray(232, 3) = Result(24)
        ResultGenArray(232, 4) = Result(28)
        ResultGenArray(232, 5) = Result(30)
        ResultGenArray(232, 6) = Result(32)


        ResultGenArray(233, 1) = Result(7)
        ResultGenArray(233, 2) = Result(11)
        ResultGenArray(233, 3) = Result(21)
        ResultGenArray(233, 4) = Result(23)
        ResultGenArray(233, 5) = Result(31)
        ResultGenArray(233, 6) = Result(32)


        ResultGenArray(234, 1) = Result(7)
        ResultGenArray(234, 2) = Result(12)
        ResultGenArray(234, 3) = Result(19)
        ResultGenArray(234, 4) = Result(28)
        ResultGenArray(234, 5) = Result(29)
        ResultGenArray(234, 6) = Result(31)


        ResultGenArray(235, 1) = Result(7)
        ResultGenArray(235, 2) = Result(12)
        ResultGenArray(235, 3) = Result(21)
        ResultGenArray(235, 4) = Result(23)
        ResultGenArray(235, 5) = Result(24)
        ResultGenArray(235, 6) = Result(27)


        ResultGenArray(236, 1) = Result(7)
        ResultGenArray(236, 2) = Result(13)
        ResultGenArray(236, 3) = Result(16)
        ResultGenArray(236, 4) = Result(21)
        ResultGenArray(236, 5) = Result(25)
        ResultGenArray(236, 6) = Result(29)


        ResultGenArray(237, 1) = Result(7)
        ResultGenArray(237, 2) = Result(13)
        ResultGenArray(237, 3) = Result(17)
        ResultGenArray(237, 4) = Result(27)
        ResultGenArray(237, 5) = Result(30)
        ResultGenArray(237, 6) = Result(31)


        ResultGenArray(238, 1) = Result(7)
        ResultGenArray(238, 2) = Result(14)
        ResultGenArray(238, 3) = Result(15)
        ResultGenArray(238, 4) = Result(24)
        ResultGenArray(238, 5) = Result(25)
        ResultGenArray(238, 6) = Result(28)


        ResultGenArray(239, 1) = Result(7)
        ResultGenArray(239, 2) = Result(14)
        ResultGenArray(239, 3) = Result(16)
        ResultGenArray(239, 4) = Result(18)
        ResultGenArray(239, 5) = Result(22)
        ResultGenArray(239, 6) = Result(31)


        ResultGenArray(240, 1) = Result(7)
        ResultGenArray(240, 2) = Result(14)
        ResultGenArray(240, 3) = Result(20)
        ResultGenArray(240, 4) = Result(23)
        ResultGenArray(240, 5) = Result(29)
        ResultGenArray(240, 6) = Result(30)


        ResultGenArray(241, 1) = Result(7)
        ResultGenArray(241, 2) = Result(15)
        ResultGenArray(241, 3) = Result(21)
        ResultGenArray(241, 4) = Result(23)
        ResultGenArray(241, 5) = Result(27)
        ResultGenArray(241, 6) = Result(28)


        ResultGenArray(242, 1) = Result(7)
        ResultGenArray(242, 2) = Result(18)
        ResultGenArray(242, 3) = Result(19)
        ResultGenArray(242, 4) = Result(23)
        ResultGenArray(242, 5) = Result(25)
        ResultGenArray(242, 6) = Result(27)


        ResultGenArray(243, 1) = Result(7)
        ResultGenArray(243, 2) = Result(19)
        ResultGenArray(243, 3) = Result(24)
        ResultGenArray(243, 4) = Result(26)
        ResultGenArray(243, 5) = Result(29)
        ResultGenArray(243, 6) = Result(31)


        ' Rows 244 to 254 (11 rows) start with position 8, with second positions from 9 to 16.
        ResultGenArray(244, 1) = Result(8)
        ' Row 244 starts with positions 8, 9 and 10. Rows 244 to 246 share the prefix 8, 9 and are
        ' ordered by their third position: 10, 12 and 15.
        ResultGenArray(244, 2) = Result(9)
        ResultGenArray(244, 3) = Result(10)
        ResultGenArray(244, 4) = Result(20)
        ResultGenArray(244, 5) = Result(23)
        ResultGenArray(244, 6) = Result(25)


        ' Rows 245 and 246 share positions 8, 9, 20 and 31, with 20 in column 4 and 31 in column 6
        ' of both. They differ at column 3 (12 against 15) and column 5 (26 against 24).
        ResultGenArray(245, 1) = Result(8)
        ResultGenArray(245, 2) = Result(9)
        ResultGenArray(245, 3) = Result(12)
        ResultGenArray(245, 4) = Result(20)
        ResultGenArray(245, 5) = Result(26)
        ResultGenArray(245, 6) = Result(31)


        ResultGenArray(246, 1) = Result(8)
        ResultGenArray(246, 2) = Result(9)
        ResultGenArray(246, 3) = Result(15)
        ResultGenArray(246, 4) = Result(20)
        ResultGenArray(246, 5) = Result(24)
        ResultGenArray(246, 6) = Result(31)


        ResultGenArray(247, 1) = Result(8)
        ResultGenArray(247, 2) = Result(10)
        ResultGenArray(247, 3) = Result(11)
        ResultGenArray(247, 4) = Result(13)
        ResultGenArray(247, 5) = Result(17)
        ResultGenArray(247, 6) = Result(21)


        ResultGenArray(248, 1) = Result(8)
        ResultGenArray(248, 2) = Result(10)
        ResultGenArray(248, 3) = Result(12)
        ResultGenArray(248, 4) = Result(18)
        ResultGenArray(248, 5) = Result(25)
        ResultGenArray(248, 6) = Result(26)


        ResultGenArray(249, 1) = Result(8)
        ResultGenArray(249, 2) = Result(10)
        ResultGenArray(249, 3) = Result(15)
        ResultGenArray(249, 4) = Result(18)
        ResultGenArray(249, 5) = Result(24)
        ResultGenArray(249, 6) = Result(25)


        ResultGenArray(250, 1) = Result(8)
        ResultGenArray(250, 2) = Result(11)
        ResultGenArray(250, 3) = Result(12)
        ResultGenArray(250, 4) = Result(13)
        ResultGenArray(250, 5) = Result(26)
        ResultGenArray(250, 6) = Result(28)


        ResultGenArray(251, 1) = Result(8)
        ResultGenArray(251, 2) = Result(11)
        ResultGenArray(251, 3) = Result(14)
        ResultGenArray(251, 4) = Result(22)
        ResultGenArray(251, 5) = Result(23)
        ResultGenArray(251, 6) = Result(27)


        ResultGenArray(252, 1) = Result(8)
        ResultGenArray(252, 2) = Result(11)
        ResultGenArray(252, 3) = Result(16)
        ResultGenArray(252, 4) = Result(19)
        ResultGenArray(252, 5) = Result(25)
        ResultGenArray(252, 6) = Result(31)


        ResultGenArray(253, 1) = Result(8)
        ResultGenArray(253, 2) = Result(15)
        ResultGenArray(253, 3) = Result(23)
        ResultGenArray(253, 4) = Result(24)
        ResultGenArray(253, 5) = Result(26)
        ResultGenArray(253, 6) = Result(30)


        ResultGenArray(254, 1) = Result(8)
        ResultGenArray(254, 2) = Result(16)
        ResultGenArray(254, 3) = Result(17)
        ResultGenArray(254, 4) = Result(18)
        ResultGenArray(254, 5) = Result(27)
        ResultGenArray(254, 6) = Result(29)


        ' Rows 255 to 264 (10 rows) start with position 9, with second positions from 11 to 19. No
        ' row starts with the pair 9, 10.
        ResultGenArray(255, 1) = Result(9)
        ' Row 255 takes positions 9, 11, 13, 19, 20 and 27. With Result(k) = k + 10 it reads 19 21
        ' 23 29 30 37.
        ResultGenArray(255, 2) = Result(11)
        ResultGenArray(255, 3) = Result(13)
        ResultGenArray(255, 4) = Result(19)
        ResultGenArray(255, 5) = Result(20)
        ResultGenArray(255, 6) = Result(27)


        ResultGenArray(256, 1) = Result(9)
        ResultGenArray(256, 2) = Result(12)
        ResultGenArray(256, 3) = Result(13)
        ResultGenArray(256, 4) = Result(21)
        ResultGenArray(256, 5) = Result(26)
        ResultGenArray(256, 6) = Result(32)


        ResultGenArray(257, 1) = Result(9)
        ResultGenArray(257, 2) = Result(12)
        ResultGenArray(257, 3) = Result(14)
        ResultGenArray(257, 4) = Result(22)
        ResultGenArray(257, 5) = Result(24)
        ResultGenArray(257, 6) = Result(29)


        ResultGenArray(258, 1) = Result(9)
        ResultGenArray(258, 2) = Result(12)
        ResultGenArray(258, 3) = Result(15)
        ResultGenArray(258, 4) = Result(19)
        ResultGenArray(258, 5) = Result(24)
        ResultGenArray(258, 6) = Result(27)


        ResultGenArray(259, 1) = Result(9)
        ResultGenArray(259, 2) = Result(13)
        ResultGenArray(259, 3) = Result(15)
        ResultGenArray(259, 4) = Result(21)
        ResultGenArray(259, 5) = Result(24)
        ResultGenArray(259, 6) = Result(32)


        ResultGenArray(260, 1) = Result(9)
        ResultGenArray(260, 2) = Result(13)
        ResultGenArray(260, 3) = Result(17)
        ResultGenArray(260, 4) = Result(18)
        ResultGenArray(260, 5) = Result(22)
        ResultGenArray(260, 6) = Result(25)


        ResultGenArray(261, 1) = Result(9)
        ResultGenArray(261, 2) = Result(14)
        ResultGenArray(261, 3) = Result(15)
        ResultGenArray(261, 4) = Result(22)
        ResultGenArray(261, 5) = Result(28)
        ResultGenArray(261, 6) = Result(29)


        ResultGenArray(262, 1) = Result(9)
        ResultGenArray(262, 2) = Result(14)
        ResultGenArray(262, 3) = Result(16)
        ResultGenArray(262, 4) = Result(25)
        ResultGenArray(262, 5) = Result(27)
        ResultGenArray(262, 6) = Result(30)


        ResultGenArray(263, 1) = Result(9)
        ResultGenArray(263, 2) = Result(18)
        ResultGenArray(263, 3) = Result(20)
        ResultGenArray(263, 4) = Result(21)
        ResultGenArray(263, 5) = Result(29)
        ResultGenArray(263, 6) = Result(31)


        ResultGenArray(264, 1) = Result(9)
        ResultGenArray(264, 2) = Result(19)
        ResultGenArray(264, 3) = Result(22)
        ResultGenArray(264, 4) = Result(23)
        ResultGenArray(264, 5) = Result(30)
        ResultGenArray(264, 6) = Result(31)


        ' Rows 265 to 276 (12 rows) start with position 10, with second positions from 11 to 21.
        ResultGenArray(265, 1) = Result(10)
        ' Row 265 uses positions 10, 11, 14, 18, 25 and 29. Rows 265 and 266 share the prefix 10,
        ' 11 and are ordered by the third position, 14 before 15.
        ResultGenArray(265, 2) = Result(11)
        ResultGenArray(265, 3) = Result(14)
        ResultGenArray(265, 4) = Result(18)
        ResultGenArray(265, 5) = Result(25)
        ResultGenArray(265, 6) = Result(29)


        ResultGenArray(266, 1) = Result(10)
        ResultGenArray(266, 2) = Result(11)
        ResultGenArray(266, 3) = Result(15)
        ResultGenArray(266, 4) = Result(19)
        ResultGenArray(266, 5) = Result(24)
        ResultGenArray(266, 6) = Result(26)


        ResultGenArray(267, 1) = Result(10)
        ResultGenArray(267, 2) = Result(12)
        ResultGenArray(267, 3) = Result(13)
        ResultGenArray(267, 4) = Result(16)
        ResultGenArray(267, 5) = Result(28)
        ResultGenArray(267, 6) = Result(29)


        ' Row 268 is 10, 12, 14, 15, 21, 31. Rows 267 to 269 share the prefix 10, 12, with third
        ' positions 13, 14 and 15. With Result(k) = 2 * k, row 268 reads 20 24 28 30 42 62.
        ResultGenArray(268, 1) = Result(10)
        ResultGenArray(268, 2) = Result(12)
        ResultGenArray(268, 3) = Result(14)
        ResultGenArray(268, 4) = Result(15)
        ResultGenArray(268, 5) = Result(21)
        ResultGenArray(268, 6) = Result(31)


        ResultGenArray(269, 1) = Result(10)
        ResultGenArray(269, 2) = Result(12)
        ResultGenArray(269, 3) = Result(15)
        ResultGenArray(269, 4) = Result(22)
        ResultGenArray(269, 5) = Result(23)
        ResultGenArray(269, 6) = Result(26)


        ResultGenArray(270, 1) = Result(10)
        ResultGenArray(270, 2) = Result(13)
        ResultGenArray(270, 3) = Result(16)
        ResultGenArray(270, 4) = Result(24)
        ResultGenArray(270, 5) = Result(26)
        ResultGenArray(270, 6) = Result(29)


        ResultGenArray(271, 1) = Result(10)
        ResultGenArray(271, 2) = Result(13)
        ResultGenArray(271, 3) = Result(23)
        ResultGenArray(271, 4) = Result(27)
        ResultGenArray(271, 5) = Result(29)
        ResultGenArray(271, 6) = Result(32)


        ResultGenArray(272, 1) = Result(10)
        ResultGenArray(272, 2) = Result(14)
        ResultGenArray(272, 3) = Result(21)
        ResultGenArray(272, 4) = Result(26)
        ResultGenArray(272, 5) = Result(28)
        ResultGenArray(272, 6) = Result(31)


        ResultGenArray(273, 1) = Result(10)
        ResultGenArray(273, 2) = Result(16)
        ResultGenArray(273, 3) = Result(18)
        ResultGenArray(273, 4) = Result(21)
        ResultGenArray(273, 5) = Result(23)
        ResultGenArray(273, 6) = Result(30)


        ResultGenArray(274, 1) = Result(10)
        ResultGenArray(274, 2) = Result(16)
        ResultGenArray(274, 3) = Result(19)
        ResultGenArray(274, 4) = Result(20)
        ResultGenArray(274, 5) = Result(22)
        ResultGenArray(274, 6) = Result(29)


        ResultGenArray(275, 1) = Result(10)
        ResultGenArray(275, 2) = Result(17)
        ResultGenArray(275, 3) = Result(18)
        ResultGenArray(275, 4) = Result(19)
        ResultGenArray(275, 5) = Result(31)
        ResultGenArray(275, 6) = Result(32)


        ResultGenArray(276, 1) = Result(10)
        ResultGenArray(276, 2) = Result(21)
        ResultGenArray(276, 3) = Result(22)
        ResultGenArray(276, 4) = Result(25)
        ResultGenArray(276, 5) = Result(27)
        ResultGenArray(276, 6) = Result(31)


        ' Rows 277 to 280 (4 rows) start with position 11, with second positions from 12 to 18.
        ResultGenArray(277, 1) = Result(11)
        ' Row 277 (positions 11, 12, 15, 18, 20, 22) draws on nothing beyond position 22. The four
        ' rows that start with position 11 have second positions 12, 12, 15 and 18, and the two
        ' with 12 are ordered by their third position, 15 before 21.
        ResultGenArray(277, 2) = Result(12)
        ResultGenArray(277, 3) = Result(15)
        ResultGenArray(277, 4) = Result(18)
        ResultGenArray(277, 5) = Result(20)
        ResultGenArray(277, 6) = Result(22)


        ResultGenArray(278, 1) = Result(11)
        ResultGenArray(278, 2) = Result(12)
        ResultGenArray(278, 3) = Result(21)
        ResultGenArray(278, 4) = Result(24)
        ResultGenArray(278, 5) = Result(25)
        ResultGenArray(278, 6) = Result(29)


        ResultGenArray(279, 1) = Result(11)
        ResultGenArray(279, 2) = Result(15)
        ResultGenArray(279, 3) = Result(21)
        ResultGenArray(279, 4) = Result(25)
        ResultGenArray(279, 5) = Result(28)
        ResultGenArray(279, 6) = Result(29)


        ResultGenArray(280, 1) = Result(11)
        ResultGenArray(280, 2) = Result(18)
        ResultGenArray(280, 3) = Result(20)
        ResultGenArray(280, 4) = Result(22)
        ResultGenArray(280, 5) = Result(26)
        ResultGenArray(280, 6) = Result(28)


        ' Rows 281 to 288 (8 rows) start with position 12, with second positions from 13 to 18.
        ResultGenArray(281, 1) = Result(12)
        ' Row 281 starts with positions 12, 13 and 14. With Result(k) = k + 5 it reads 17 18 19 22
        ' 29 32.
        ResultGenArray(281, 2) = Result(13)
        ResultGenArray(281, 3) = Result(14)
        ResultGenArray(281, 4) = Result(17)
        ResultGenArray(281, 5) = Result(24)
        ResultGenArray(281, 6) = Result(27)


        ResultGenArray(282, 1) = Result(12)
        ResultGenArray(282, 2) = Result(13)
        ResultGenArray(282, 3) = Result(19)
        ResultGenArray(282, 4) = Result(22)
        ResultGenArray(282, 5) = Result(26)
        ResultGenArray(282, 6) = Result(30)


        ResultGenArray(283, 1) = Result(12)
        ResultGenArray(283, 2) = Result(14)
        ResultGenArray(283, 3) = Result(18)
        ResultGenArray(283, 4) = Result(23)
        ResultGenArray(283, 5) = Result(28)
        ResultGenArray(283, 6) = Result(32)


        ' Row 284 (positions 12, 15, 16, 17, 19, 23) shares four positions, 16, 17, 19 and 23,
        ' with row 290 and with row 299. These three tickets therefore have four numbers in common
        ' whenever Result has no repeats.
        ResultGenArray(284, 1) = Result(12)
        ResultGenArray(284, 2) = Result(15)
        ResultGenArray(284, 3) = Result(16)
        ResultGenArray(284, 4) = Result(17)
        ResultGenArray(284, 5) = Result(19)
        ResultGenArray(284, 6) = Result(23)


        ' Rows 284 and 285 share the prefix 12, 15, 16 and are ordered by the fourth position, 17
        ' before 18. Row 285 is 12, 15, 16, 18, 21, 28, which reads 13 16 17 19 22 29 with
        ' Result(k) = k + 1.
        ResultGenArray(285, 1) = Result(12)
        ResultGenArray(285, 2) = Result(15)
        ResultGenArray(285, 3) = Result(16)
        ResultGenArray(285, 4) = Result(18)
        ResultGenArray(285, 5) = Result(21)
        ResultGenArray(285, 6) = Result(28)


        ResultGenArray(286, 1) = Result(12)
        ResultGenArray(286, 2) = Result(16)
        ResultGenArray(286, 3) = Result(22)
        ResultGenArray(286, 4) = Result(24)
        ResultGenArray(286, 5) = Result(31)
        ResultGenArray(286, 6) = Result(32)


        ResultGenArray(287, 1) = Result(12)
        ResultGenArray(287, 2) = Result(17)
        ResultGenArray(287, 3) = Result(24)
        ResultGenArray(287, 4) = Result(28)
        ResultGenArray(287, 5) = Result(29)
        ResultGenArray(287, 6) = Result(30)


        ResultGenArray(288, 1) = Result(12)
        ResultGenArray(288, 2) = Result(18)
        ResultGenArray(288, 3) = Result(27)
        ResultGenArray(288, 4) = Result(28)
        ResultGenArray(288, 5) = Result(30)
        ResultGenArray(288, 6) = Result(31)


        ' Rows 289 to 294 (6 rows) start with position 13, with second positions from 14 to 20.
        ResultGenArray(289, 1) = Result(13)
        ' Rows 289 to 291 share the prefix 13, 14 and are ordered by their third positions: 15, 16
        ' and 20. Row 289 starts with the run 13, 14, 15 and ends with 27 and 28.
        ResultGenArray(289, 2) = Result(14)
        ResultGenArray(289, 3) = Result(15)
        ResultGenArray(289, 4) = Result(17)
        ResultGenArray(289, 5) = Result(27)
        ResultGenArray(289, 6) = Result(28)


        ResultGenArray(290, 1) = Result(13)
        ResultGenArray(290, 2) = Result(14)
        ResultGenArray(290, 3) = Result(16)
        ResultGenArray(290, 4) = Result(17)
        ResultGenArray(290, 5) = Result(19)
        ResultGenArray(290, 6) = Result(23)


        ResultGenArray(291, 1) = Result(13)
        ResultGenArray(291, 2) = Result(14)
        ResultGenArray(291, 3) = Result(20)
        ResultGenArray(291, 4) = Result(25)
        ResultGenArray(291, 5) = Result(31)
        ResultGenArray(291, 6) = Result(32)


        ResultGenArray(292, 1) = Result(13)
        ResultGenArray(292, 2) = Result(15)
        ResultGenArray(292, 3) = Result(19)
        ResultGenArray(292, 4) = Result(22)
        ResultGenArray(292, 5) = Result(24)
        ResultGenArray(292, 6) = Result(30)


        ResultGenArray(293, 1) = Result(13)
        ResultGenArray(293, 2) = Result(15)
        ResultGenArray(293, 3) = Result(20)
        ResultGenArray(293, 4) = Result(23)
        ResultGenArray(293, 5) = Result(25)
        ResultGenArray(293, 6) = Result(26)


        ResultGenArray(294, 1) = Result(13)
        ResultGenArray(294, 2) = Result(20)
        ResultGenArray(294, 3) = Result(23)
        ResultGenArray(294, 4) = Result(24)
        ResultGenArray(294, 5) = Result(25)
        ResultGenArray(294, 6) = Result(28)


        ' Rows 295 and 296 start with position 14, followed by 17 and 18.
        ResultGenArray(295, 1) = Result(14)
        ' Row 295 takes positions 14, 17, 21, 22, 29 and 32, and row 296 takes 14, 18, 23, 24, 26
        ' and 32. The two share only positions 14 and 32.
        ResultGenArray(295, 2) = Result(17)
        ResultGenArray(295, 3) = Result(21)
        ResultGenArray(295, 4) = Result(22)
        ResultGenArray(295, 5) = Result(29)
        ResultGenArray(295, 6) = Result(32)


        ResultGenArray(296, 1) = Result(14)
        ResultGenArray(296, 2) = Result(18)
        ResultGenArray(296, 3) = Result(23)
        ResultGenArray(296, 4) = Result(24)
        ResultGenArray(296, 5) = Result(26)
        ResultGenArray(296, 6) = Result(32)


        ' Rows 297 and 298 start with position 15, followed by 16 and 17.
        ResultGenArray(297, 1) = Result(15)
        ' Row 297 (positions 15, 16, 22, 28, 31, 32) and row 298 (15, 17, 20, 21, 24, 26) share
        ' only position 15. With Result(k) = 2 * k, row 297 reads 30 32 44 56 62 64.
        ResultGenArray(297, 2) = Result(16)
        ResultGenArray(297, 3) = Result(22)
        ResultGenArray(297, 4) = Result(28)
        ResultGenArray(297, 5) = Result(31)
        ResultGenArray(297, 6) = Result(32)


        ResultGenArray(298, 1) = Result(15)
        ResultGenArray(298, 2) = Result(17)
        ResultGenArray(298, 3) = Result(20)
        ResultGenArray(298, 4) = Result(21)
        ResultGenArray(298, 5) = Result(24)
        ResultGenArray(298, 6) = Result(26)


        ' Row 299 is the only row that starts with position 16.
        ResultGenArray(299, 1) = Result(16)
        ' Row 299 is the third row holding positions 16, 17, 19 and 23, after rows 284 and 290.
        ' With Result(k) = k it reads 16 17 19 23 26 28.
        ResultGenArray(299, 2) = Result(17)
        ResultGenArray(299, 3) = Result(19)
        ResultGenArray(299, 4) = Result(23)
        ResultGenArray(299, 5) = Result(26)
        ResultGenArray(299, 6) = Result(28)


        ' Row 300 is the only row that starts with position 17.
        ResultGenArray(300, 1) = Result(17)
        ' Row 300 uses positions 17, 19, 20, 21, 25 and 30, with a run of three from 19 to 21.
        ' With Result(k) = k + 10 it reads 27 29 30 31 35 40.
        ResultGenArray(300, 2) = Result(19)
        ResultGenArray(300, 3) = Result(20)
        ResultGenArray(300, 4) = Result(21)
        ResultGenArray(300, 5) = Result(25)
        ResultGenArray(300, 6) = Result(30)


        ' Rows 301 and 302 start with position 18. No row starts with a position above 18.
        ResultGenArray(301, 1) = Result(18)
        ' Row 301 takes positions 18, 20, 22, 27, 30 and 32, and row 302 takes 18, 24, 26, 27, 30
        ' and 31, so the pair shares positions 18, 27 and 30. With tickets = 300 the ReDim gives
        ' an upper bound of 301, so row 301 fills and the first write to row 302 throws.
        ResultGenArray(301, 2) = Result(20)
        ResultGenArray(301, 3) = Result(22)
        ResultGenArray(301, 4) = Result(27)
        ResultGenArray(301, 5) = Result(30)
        ResultGenArray(301, 6) = Result(32)


        ' Row 302 is the highest row written. It sets the minimum upper bound of 302 that the
        ' ReDim above has to reach, so the row count here and the tickets argument must change
        ' together. The leading-position groups add up to this total: 64 + 46 + 38 + 32 + 25 + 19
        ' + 19 + 11 + 10 + 12 + 4 + 8 + 6 + 2 + 2 + 1 + 1 + 2 = 302.
        ResultGenArray(302, 1) = Result(18)
        ' With tickets = 301 the upper bound is exactly 302, and every written row fits with none
        ' to spare. With Result(k) = k + 1, row 302 reads 19 25 27 28 31 32.
        ResultGenArray(302, 2) = Result(24)
        ResultGenArray(302, 3) = Result(26)
        ResultGenArray(302, 4) = Result(27)
        ResultGenArray(302, 5) = Result(30)
        ' This is the last of 302 × 6 = 1812 writes. When it completes, rows 1 to 302 and columns
        ' 1 to 6 are all set, and the method returns without changing anything else. Its only
        ' output is ResultGenArray, and 1812 cells over 32 positions gives an average of 56.625
        ' uses per position.
        ResultGenArray(302, 6) = Result(31)


    End Sub

End Class
