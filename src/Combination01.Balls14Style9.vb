Partial Public Class Combination01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills ResultGenArray with a fixed table of 371 tickets, six entries each, built only from
    ''' Result(1) to Result(14). Nothing depends on the numbers themselves, only on their positions
    ''' in Result. So the same table works for any 14 values the player has chosen.
    ''' </summary>
    Public Sub showText14_9(ByVal tickets As Short)

        ' ReDim without Preserve discards whatever ResultGenArray held before. Every element
        ' starts again at its type's default value.
        ReDim ResultGenArray(tickets + 1, 7)

        'Step 1
        ResultGenArray(1, 1) = Result(1)
        ' The rows are grouped by their first position. Result(1) starts rows 1 to 159, Result(2)
        ' rows 160 to 256, Result(3) rows 257 to 313 and Result(4) rows 314 to 345. Result(5)
        ' starts rows 346 to 359, Result(6) rows 360 to 367, Result(7) rows 368 to 369 and
        ' Result(8) rows 370 to 371.
        ResultGenArray(1, 2) = Result(2)
        ' Each assignment copies the value held at one position of Result into one column of one
        ' row, so column c of row r ends up holding Result(p) for the position p named on that
        ' line. As a sample, suppose Result(1) to Result(14) held 4, 9, 13, 17, 22, 26, 30, 33,
        ' 36, 38, 41, 44, 46 and 49. Once its six lines have run, row 1 reads 4, 9, 13, 17, 22,
        ' 33. Later rows below are traced with these same sample values.
        ResultGenArray(1, 3) = Result(3)
        ' Every assignment in the method has the same shape: a fixed row number, a fixed column
        ' from 1 to 6, and a fixed Result position from 1 to 14. Nothing in the body reads tickets
        ' after the ReDim, and nothing branches on a value taken from Result. Every call therefore
        ' writes the same 371 × 6 = 2226 cells in the same order.
        ResultGenArray(1, 4) = Result(4)
        ' Row 0 and column 0 are never written, because every row number and every column number
        ' used here starts at 1. With tickets = 370, the ReDim gives rows 0 to 371 and columns 0
        ' to 7. That is 372 × 8 = 2976 elements, of which 2226 receive a value. The other 750 keep
        ' their default.
        ResultGenArray(1, 5) = Result(5)
        ' Only columns 1 to 6 are ever assigned. Column 7, allocated by the ReDim, stays at its
        ' default in this row and in every other row.
        ResultGenArray(1, 6) = Result(8)

        'Step 2
        ResultGenArray(2, 1) = Result(1)
        ' Row 2 keeps the first five positions of row 1 and changes only the last, from 8 to 9.
        ' With the sample values it reads 4, 9, 13, 17, 22, 36, so rows 1 and 2 share five numbers
        ' and differ in one.
        ResultGenArray(2, 2) = Result(2)
        ' With tickets above 370, the ReDim makes more rows than the method fills, and the extra
        ' rows keep their default. For example, tickets = 400 gives a last row index of 401, so
        ' rows 372 to 401, thirty rows, are never written.
        ResultGenArray(2, 3) = Result(3)
        ' With tickets below 370, the ReDim makes fewer rows than the method writes to. For
        ' tickets = 100 the last row index is 101. The first write to row 102 then falls outside
        ' the array, and the method stops there with rows 1 to 101 already filled.
        ResultGenArray(2, 4) = Result(4)
        ResultGenArray(2, 5) = Result(5)
        ' The method copies values without comparing them. A row therefore holds six different
        ' numbers only when the six Result entries it names hold six different numbers. If
        ' Result(5) and Result(9) held the same value, row 2 would show that value twice.
        ResultGenArray(2, 6) = Result(9)

        'Step 3
        ResultGenArray(3, 1) = Result(1)
        ' Rows 1, 2 and 3 all share positions 1 to 5 and end in positions 8, 9 and 12. Row 4 keeps
        ' positions 1 to 4 but moves its fifth position to 6.
        ResultGenArray(3, 2) = Result(2)
        ' Rows 1 to 21 all take Result(3) as their third number. Split by the fourth number, they
        ' fall into runs of 6 rows with position 4, 4 with position 5, 3 with 6, 2 with 7, 3 with
        ' 8, 2 with 9 and 1 with 11. Adding 6 + 4 + 3 + 2 + 3 + 2 + 1 gives the 21 rows. No row in
        ' this stretch has Result(10) as its fourth number.
        ResultGenArray(3, 3) = Result(3)
        ResultGenArray(3, 4) = Result(4)
        ResultGenArray(3, 5) = Result(5)
        ' With the sample values, row 3 reads 4, 9, 13, 17, 22, 44. It leaves out positions 6, 7,
        ' 8, 9, 10, 11, 13 and 14. A row with six different positions out of fourteen always
        ' leaves out eight of them.
        ResultGenArray(3, 6) = Result(12)

        'Step 4
        ResultGenArray(4, 1) = Result(1)
        ResultGenArray(4, 2) = Result(2)
        ResultGenArray(4, 3) = Result(3)
        ResultGenArray(4, 4) = Result(4)
        ' Rows 1 to 6 share positions 1, 2, 3 and 4 in their first four columns and differ only in
        ' the last two. Those last two run 5-8, 5-9, 5-12, 6-11, 7-14 and 10-13, and in row 4 the
        ' pair is 6 and 11.
        ResultGenArray(4, 5) = Result(6)
        ResultGenArray(4, 6) = Result(11)

        'Step 5
        ResultGenArray(5, 1) = Result(1)
        ResultGenArray(5, 2) = Result(2)
        ResultGenArray(5, 3) = Result(3)
        ResultGenArray(5, 4) = Result(4)
        ResultGenArray(5, 5) = Result(7)
        ' Result(14) is read for the first time here, in row 5. Rows 1 to 4 use positions no
        ' higher than 12. With the sample values row 5 reads 4, 9, 13, 17, 30, 49.
        ResultGenArray(5, 6) = Result(14)

        'Step 6
        ResultGenArray(6, 1) = Result(1)
        ResultGenArray(6, 2) = Result(2)
        ResultGenArray(6, 3) = Result(3)
        ResultGenArray(6, 4) = Result(4)
        ' Row 6 closes the run of six rows that start with positions 1, 2, 3 and 4. Its positions
        ' 1, 2, 3, 4, 10, 13 leave out 5, 6, 7, 8, 9, 11, 12 and 14. With the sample values it
        ' reads 4, 9, 13, 17, 38, 46.
        ResultGenArray(6, 5) = Result(10)
        ResultGenArray(6, 6) = Result(13)

        'Step 7
        ResultGenArray(7, 1) = Result(1)
        ResultGenArray(7, 2) = Result(2)
        ResultGenArray(7, 3) = Result(3)
        ' Rows 7 to 10 take Result(5) as their fourth number, after the rows with Result(4) in
        ' that column end at row 6. Within these four rows the fifth position rises 6, 7, 9, 11,
        ' so they are ordered by their fifth column.
        ResultGenArray(7, 4) = Result(5)
        ResultGenArray(7, 5) = Result(6)
        ResultGenArray(7, 6) = Result(10)

        'Step 8
        ResultGenArray(8, 1) = Result(1)
        ResultGenArray(8, 2) = Result(2)
        ResultGenArray(8, 3) = Result(3)
        ResultGenArray(8, 4) = Result(5)
        ResultGenArray(8, 5) = Result(7)
        ResultGenArray(8, 6) = Result(9)

        'Step 9
        ResultGenArray(9, 1) = Result(1)
        ResultGenArray(9, 2) = Result(2)
        ResultGenArray(9, 3) = Result(3)
        ResultGenArray(9, 4) = Result(5)
        ResultGenArray(9, 5) = Result(9)
        ResultGenArray(9, 6) = Result(13)

        'Step 10
        ResultGenArray(10, 1) = Result(1)
        ResultGenArray(10, 2) = Result(2)
        ResultGenArray(10, 3) = Result(3)
        ResultGenArray(10, 4) = Result(5)
        ResultGenArray(10, 5) = Result(11)
        ' Rows that hold all of Result(1), Result(2) and Result(3) must have them in columns 1, 2
        ' and 3. Those are exactly rows 1 to 21, and row 10 is one of them. With the sample values
        ' its positions 1, 2, 3, 5, 11, 14 read 4, 9, 13, 22, 41, 49.
        ResultGenArray(10, 6) = Result(14)

        'Step 11
        ResultGenArray(11, 1) = Result(1)
        ResultGenArray(11, 2) = Result(2)
        ResultGenArray(11, 3) = Result(3)
        ' Rows 11 to 13 take Result(6) as their fourth number, and rows 14 and 15 follow with
        ' Result(7). Within each of these runs the fifth position rises, for example 7, 8, 13
        ' across rows 11, 12 and 13.
        ResultGenArray(11, 4) = Result(6)
        ResultGenArray(11, 5) = Result(7)
        ResultGenArray(11, 6) = Result(12)

        'Step 12
        ResultGenArray(12, 1) = Result(1)
        ResultGenArray(12, 2) = Result(2)
        ResultGenArray(12, 3) = Result(3)
        ResultGenArray(12, 4) = Result(6)
        ResultGenArray(12, 5) = Result(8)
        ResultGenArray(12, 6) = Result(9)

        'Step 13
        ResultGenArray(13, 1) = Result(1)
        ResultGenArray(13, 2) = Result(2)
        ResultGenArray(13, 3) = Result(3)
        ResultGenArray(13, 4) = Result(6)
        ResultGenArray(13, 5) = Result(13)
        ResultGenArray(13, 6) = Result(14)

        'Step 14
        ResultGenArray(14, 1) = Result(1)
        ResultGenArray(14, 2) = Result(2)
        ResultGenArray(14, 3) = Result(3)
        ResultGenArray(14, 4) = Result(7)
        ResultGenArray(14, 5) = Result(8)
        ResultGenArray(14, 6) = Result(10)

        'Step 15
        ResultGenArray(15, 1) = Result(1)
        ResultGenArray(15, 2) = Result(2)
        ResultGenArray(15, 3) = Result(3)
        ResultGenArray(15, 4) = Result(7)
        ResultGenArray(15, 5) = Result(11)
        ResultGenArray(15, 6) = Result(13)

        'Step 16
        ResultGenArray(16, 1) = Result(1)
        ResultGenArray(16, 2) = Result(2)
        ResultGenArray(16, 3) = Result(3)
        ' Rows 16, 17 and 18 take Result(8) as their fourth number. Rows 16 and 17 share the five
        ' positions 1, 2, 3, 8 and 10 and differ only in the last column, 11 against 14.
        ResultGenArray(16, 4) = Result(8)
        ResultGenArray(16, 5) = Result(10)
        ResultGenArray(16, 6) = Result(11)

        'Step 17
        ResultGenArray(17, 1) = Result(1)
        ResultGenArray(17, 2) = Result(2)
        ResultGenArray(17, 3) = Result(3)
        ResultGenArray(17, 4) = Result(8)
        ResultGenArray(17, 5) = Result(10)
        ResultGenArray(17, 6) = Result(14)

        'Step 18
        ResultGenArray(18, 1) = Result(1)
        ResultGenArray(18, 2) = Result(2)
        ResultGenArray(18, 3) = Result(3)
        ResultGenArray(18, 4) = Result(8)
        ResultGenArray(18, 5) = Result(12)
        ResultGenArray(18, 6) = Result(13)

        'Step 19
        ResultGenArray(19, 1) = Result(1)
        ResultGenArray(19, 2) = Result(2)
        ResultGenArray(19, 3) = Result(3)
        ' Rows 19 and 20 take Result(9) as their fourth number, and row 21 alone takes Result(11).
        ' Rows 19 and 20 share positions 1, 2, 3 and 9 and split on 10 and 12 against 11 and 14.
        ResultGenArray(19, 4) = Result(9)
        ResultGenArray(19, 5) = Result(10)
        ResultGenArray(19, 6) = Result(12)

        'Step 20
        ResultGenArray(20, 1) = Result(1)
        ResultGenArray(20, 2) = Result(2)
        ResultGenArray(20, 3) = Result(3)
        ResultGenArray(20, 4) = Result(9)
        ResultGenArray(20, 5) = Result(11)
        ResultGenArray(20, 6) = Result(14)

        'Step 21
        ResultGenArray(21, 1) = Result(1)
        ResultGenArray(21, 2) = Result(2)
        ResultGenArray(21, 3) = Result(3)
        ' Row 21 is the last row in the Result(1) group whose third number is Result(3). Its
        ' positions 1, 2, 3, 11, 12, 14 skip the whole middle run from 4 to 10. With the sample
        ' values it reads 4, 9, 13, 41, 44, 49.
        ResultGenArray(21, 4) = Result(11)
        ResultGenArray(21, 5) = Result(12)
        ResultGenArray(21, 6) = Result(14)

        'Step 22
        ResultGenArray(22, 1) = Result(1)
        ResultGenArray(22, 2) = Result(2)
        ' Rows 22 to 36 take Result(4) as their third number, 15 rows in all. None of them uses
        ' Result(3), because their positions rise from column to column after position 4.
        ResultGenArray(22, 3) = Result(4)
        ResultGenArray(22, 4) = Result(5)
        ResultGenArray(22, 5) = Result(6)
        ' Row 22 holds positions 1, 2, 4, 5, 6 and 7, the six lowest positions once position 3 is
        ' left out. With the sample values it reads 4, 9, 17, 22, 26, 30.
        ResultGenArray(22, 6) = Result(7)

        'Step 23
        ResultGenArray(23, 1) = Result(1)
        ResultGenArray(23, 2) = Result(2)
        ResultGenArray(23, 3) = Result(4)
        ResultGenArray(23, 4) = Result(5)
        ResultGenArray(23, 5) = Result(10)
        ResultGenArray(23, 6) = Result(12)

        'Step 24
        ResultGenArray(24, 1) = Result(1)
        ResultGenArray(24, 2) = Result(2)
        ResultGenArray(24, 3) = Result(4)
        ResultGenArray(24, 4) = Result(5)
        ResultGenArray(24, 5) = Result(11)
        ResultGenArray(24, 6) = Result(13)

        'Step 25
        ResultGenArray(25, 1) = Result(1)
        ResultGenArray(25, 2) = Result(2)
        ResultGenArray(25, 3) = Result(4)
        ResultGenArray(25, 4) = Result(5)
        ResultGenArray(25, 5) = Result(12)
        ResultGenArray(25, 6) = Result(14)

        'Step 26
        ResultGenArray(26, 1) = Result(1)
        ResultGenArray(26, 2) = Result(2)
        ResultGenArray(26, 3) = Result(4)
        ResultGenArray(26, 4) = Result(6)
        ResultGenArray(26, 5) = Result(8)
        ResultGenArray(26, 6) = Result(14)

        'Step 27
        ResultGenArray(27, 1) = Result(1)
        ResultGenArray(27, 2) = Result(2)
        ResultGenArray(27, 3) = Result(4)
        ResultGenArray(27, 4) = Result(6)
        ResultGenArray(27, 5) = Result(9)
        ResultGenArray(27, 6) = Result(13)

        'Step 28
        ResultGenArray(28, 1) = Result(1)
        ResultGenArray(28, 2) = Result(2)
        ResultGenArray(28, 3) = Result(4)
        ResultGenArray(28, 4) = Result(6)
        ResultGenArray(28, 5) = Result(10)
        ' Within rows 22 to 36, the fourth number is Result(5) in rows 22 to 25, Result(6) in rows
        ' 26 to 28, Result(7) in rows 29 to 32, Result(8) in rows 33 and 34, Result(9) in row 35
        ' and Result(10) in row 36. That gives 4 + 3 + 4 + 2 + 1 + 1 = 15 rows.
        ResultGenArray(28, 6) = Result(12)

        'Step 29
        ResultGenArray(29, 1) = Result(1)
        ResultGenArray(29, 2) = Result(2)
        ResultGenArray(29, 3) = Result(4)
        ResultGenArray(29, 4) = Result(7)
        ResultGenArray(29, 5) = Result(8)
        ResultGenArray(29, 6) = Result(10)

        'Step 30
        ResultGenArray(30, 1) = Result(1)
        ResultGenArray(30, 2) = Result(2)
        ResultGenArray(30, 3) = Result(4)
        ResultGenArray(30, 4) = Result(7)
        ResultGenArray(30, 5) = Result(9)
        ResultGenArray(30, 6) = Result(12)

        'Step 31
        ResultGenArray(31, 1) = Result(1)
        ResultGenArray(31, 2) = Result(2)
        ResultGenArray(31, 3) = Result(4)
        ResultGenArray(31, 4) = Result(7)
        ResultGenArray(31, 5) = Result(11)
        ResultGenArray(31, 6) = Result(14)

        'Step 32
        ResultGenArray(32, 1) = Result(1)
        ResultGenArray(32, 2) = Result(2)
        ResultGenArray(32, 3) = Result(4)
        ResultGenArray(32, 4) = Result(7)
        ResultGenArray(32, 5) = Result(13)
        ResultGenArray(32, 6) = Result(14)

        'Step 33
        ResultGenArray(33, 1) = Result(1)
        ResultGenArray(33, 2) = Result(2)
        ResultGenArray(33, 3) = Result(4)
        ResultGenArray(33, 4) = Result(8)
        ResultGenArray(33, 5) = Result(9)
        ResultGenArray(33, 6) = Result(11)

        'Step 34
        ResultGenArray(34, 1) = Result(1)
        ResultGenArray(34, 2) = Result(2)
        ResultGenArray(34, 3) = Result(4)
        ResultGenArray(34, 4) = Result(8)
        ResultGenArray(34, 5) = Result(12)
        ResultGenArray(34, 6) = Result(13)

        'Step 35
        ResultGenArray(35, 1) = Result(1)
        ResultGenArray(35, 2) = Result(2)
        ResultGenArray(35, 3) = Result(4)
        ResultGenArray(35, 4) = Result(9)
        ResultGenArray(35, 5) = Result(10)
        ResultGenArray(35, 6) = Result(14)

        'Step 36
        ResultGenArray(36, 1) = Result(1)
        ResultGenArray(36, 2) = Result(2)
        ResultGenArray(36, 3) = Result(4)
        ResultGenArray(36, 4) = Result(10)
        ResultGenArray(36, 5) = Result(11)
        ResultGenArray(36, 6) = Result(12)

        'Step 37
        ResultGenArray(37, 1) = Result(1)
        ResultGenArray(37, 2) = Result(2)
        ' Rows 37 to 46 take Result(5) as their third number, 10 rows in all. The first three,
        ' rows 37, 38 and 39, share positions 1, 2, 5, 6 and 8 and differ only in the last column,
        ' which runs 11, 12, 13.
        ResultGenArray(37, 3) = Result(5)
        ResultGenArray(37, 4) = Result(6)
        ResultGenArray(37, 5) = Result(8)
        ResultGenArray(37, 6) = Result(11)

        'Step 38
        ResultGenArray(38, 1) = Result(1)
        ResultGenArray(38, 2) = Result(2)
        ResultGenArray(38, 3) = Result(5)
        ResultGenArray(38, 4) = Result(6)
        ResultGenArray(38, 5) = Result(8)
        ResultGenArray(38, 6) = Result(12)

        'Step 39
        ResultGenArray(39, 1) = Result(1)
        ResultGenArray(39, 2) = Result(2)
        ResultGenArray(39, 3) = Result(5)
        ResultGenArray(39, 4) = Result(6)
        ResultGenArray(39, 5) = Result(8)
        ResultGenArray(39, 6) = Result(13)

        'Step 40
        ResultGenArray(40, 1) = Result(1)
        ResultGenArray(40, 2) = Result(2)
        ResultGenArray(40, 3) = Result(5)
        ResultGenArray(40, 4) = Result(6)
        ResultGenArray(40, 5) = Result(9)
        ResultGenArray(40, 6) = Result(14)

        'Step 41
        ResultGenArray(41, 1) = Result(1)
        ResultGenArray(41, 2) = Result(2)
        ResultGenArray(41, 3) = Result(5)
        ResultGenArray(41, 4) = Result(7)
        ResultGenArray(41, 5) = Result(8)
        ResultGenArray(41, 6) = Result(14)

        'Step 42
        ResultGenArray(42, 1) = Result(1)
        ResultGenArray(42, 2) = Result(2)
        ResultGenArray(42, 3) = Result(5)
        ResultGenArray(42, 4) = Result(7)
        ResultGenArray(42, 5) = Result(10)
        ResultGenArray(42, 6) = Result(11)

        'Step 43
        ResultGenArray(43, 1) = Result(1)
        ResultGenArray(43, 2) = Result(2)
        ResultGenArray(43, 3) = Result(5)
        ResultGenArray(43, 4) = Result(7)
        ResultGenArray(43, 5) = Result(12)
        ResultGenArray(43, 6) = Result(13)

        'Step 44
        ResultGenArray(44, 1) = Result(1)
        ResultGenArray(44, 2) = Result(2)
        ResultGenArray(44, 3) = Result(5)
        ResultGenArray(44, 4) = Result(8)
        ResultGenArray(44, 5) = Result(9)
        ResultGenArray(44, 6) = Result(10)

        'Step 45
        ResultGenArray(45, 1) = Result(1)
        ResultGenArray(45, 2) = Result(2)
        ResultGenArray(45, 3) = Result(5)
        ResultGenArray(45, 4) = Result(9)
        ResultGenArray(45, 5) = Result(11)
        ResultGenArray(45, 6) = Result(12)

        'Step 46
        ResultGenArray(46, 1) = Result(1)
        ResultGenArray(46, 2) = Result(2)
        ResultGenArray(46, 3) = Result(5)
        ResultGenArray(46, 4) = Result(10)
        ResultGenArray(46, 5) = Result(13)
        ResultGenArray(46, 6) = Result(14)

        'Step 47
        ResultGenArray(47, 1) = Result(1)
        ResultGenArray(47, 2) = Result(2)
        ' Rows 47 to 54 take Result(6) as their third number, 8 rows in all. Among them, rows 48,
        ' 49 and 50 share positions 1, 2, 6, 7 and 9 and end in 10, 11 and 14.
        ResultGenArray(47, 3) = Result(6)
        ResultGenArray(47, 4) = Result(7)
        ResultGenArray(47, 5) = Result(8)
        ResultGenArray(47, 6) = Result(10)

        'Step 48
        ResultGenArray(48, 1) = Result(1)
        ResultGenArray(48, 2) = Result(2)
        ResultGenArray(48, 3) = Result(6)
        ResultGenArray(48, 4) = Result(7)
        ResultGenArray(48, 5) = Result(9)
        ResultGenArray(48, 6) = Result(10)

        'Step 49
        ResultGenArray(49, 1) = Result(1)
        ResultGenArray(49, 2) = Result(2)
        ResultGenArray(49, 3) = Result(6)
        ResultGenArray(49, 4) = Result(7)
        ResultGenArray(49, 5) = Result(9)
        ResultGenArray(49, 6) = Result(11)

        'Step 50
        ResultGenArray(50, 1) = Result(1)
        ResultGenArray(50, 2) = Result(2)
        ResultGenArray(50, 3) = Result(6)
        ResultGenArray(50, 4) = Result(7)
        ResultGenArray(50, 5) = Result(9)
        ResultGenArray(50, 6) = Result(14)

        'Step 51
        ResultGenArray(51, 1) = Result(1)
        ResultGenArray(51, 2) = Result(2)
        ResultGenArray(51, 3) = Result(6)
        ResultGenArray(51, 4) = Result(7)
        ResultGenArray(51, 5) = Result(10)
        ResultGenArray(51, 6) = Result(13)

        'Step 52
        ResultGenArray(52, 1) = Result(1)
        ResultGenArray(52, 2) = Result(2)
        ResultGenArray(52, 3) = Result(6)
        ResultGenArray(52, 4) = Result(9)
        ResultGenArray(52, 5) = Result(12)
        ResultGenArray(52, 6) = Result(14)

        'Step 53
        ResultGenArray(53, 1) = Result(1)
        ResultGenArray(53, 2) = Result(2)
        ResultGenArray(53, 3) = Result(6)
        ResultGenArray(53, 4) = Result(10)
        ResultGenArray(53, 5) = Result(11)
        ResultGenArray(53, 6) = Result(14)

        'Step 54
        ResultGenArray(54, 1) = Result(1)
        ResultGenArray(54, 2) = Result(2)
        ResultGenArray(54, 3) = Result(6)
        ResultGenArray(54, 4) = Result(11)
        ResultGenArray(54, 5) = Result(12)
        ResultGenArray(54, 6) = Result(13)

        'Step 55
        ResultGenArray(55, 1) = Result(1)
        ResultGenArray(55, 2) = Result(2)
        ' Rows 55 to 57 take Result(7) as their third number, and rows 58 to 60 take Result(8).
        ' All six of these rows still start with positions 1 and 2, and each of rows 57 to 60
        ' holds Result(12).
        ResultGenArray(55, 3) = Result(7)
        ResultGenArray(55, 4) = Result(8)
        ResultGenArray(55, 5) = Result(9)
        ResultGenArray(55, 6) = Result(13)

        'Step 56
        ResultGenArray(56, 1) = Result(1)
        ResultGenArray(56, 2) = Result(2)
        ResultGenArray(56, 3) = Result(7)
        ResultGenArray(56, 4) = Result(8)
        ResultGenArray(56, 5) = Result(11)
        ResultGenArray(56, 6) = Result(12)

        'Step 57
        ResultGenArray(57, 1) = Result(1)
        ResultGenArray(57, 2) = Result(2)
        ResultGenArray(57, 3) = Result(7)
        ResultGenArray(57, 4) = Result(10)
        ResultGenArray(57, 5) = Result(12)
        ResultGenArray(57, 6) = Result(14)

        'Step 58
        ResultGenArray(58, 1) = Result(1)
        ResultGenArray(58, 2) = Result(2)
        ResultGenArray(58, 3) = Result(8)
        ResultGenArray(58, 4) = Result(9)
        ResultGenArray(58, 5) = Result(12)
        ResultGenArray(58, 6) = Result(14)

        'Step 59
        ResultGenArray(59, 1) = Result(1)
        ResultGenArray(59, 2) = Result(2)
        ResultGenArray(59, 3) = Result(8)
        ResultGenArray(59, 4) = Result(10)
        ResultGenArray(59, 5) = Result(12)
        ResultGenArray(59, 6) = Result(13)

        'Step 60
        ResultGenArray(60, 1) = Result(1)
        ResultGenArray(60, 2) = Result(2)
        ResultGenArray(60, 3) = Result(8)
        ResultGenArray(60, 4) = Result(11)
        ResultGenArray(60, 5) = Result(13)
        ResultGenArray(60, 6) = Result(14)

        'Step 61
        ResultGenArray(61, 1) = Result(1)
        ResultGenArray(61, 2) = Result(2)
        ' Rows 61 and 62 close the rows that begin with positions 1 and 2, with Result(9) third.
        ' The third-number runs add up as 21 + 15 + 10 + 8 + 3 + 3 + 2 = 62. Result(1) only ever
        ' sits in column 1, so any row holding Result(2) beside it must hold it in column 2. These
        ' 62 rows are therefore the only rows that contain both.
        ResultGenArray(61, 3) = Result(9)
        ResultGenArray(61, 4) = Result(10)
        ResultGenArray(61, 5) = Result(11)
        ResultGenArray(61, 6) = Result(13)

        'Step 62
        ResultGenArray(62, 1) = Result(1)
        ResultGenArray(62, 2) = Result(2)
        ResultGenArray(62, 3) = Result(9)
        ResultGenArray(62, 4) = Result(12)
        ResultGenArray(62, 5) = Result(13)
        ' Row 62 holds positions 1, 2, 9, 12, 13 and 14. With the sample values it reads 4, 9, 36,
        ' 44, 46, 49.
        ResultGenArray(62, 6) = Result(14)

        'Step 63
        ResultGenArray(63, 1) = Result(1)
        ' Step 63 starts the rows that pair Result(1) with Result(3) as the second number, and
        ' they run through step 102. Result(2) does not occur again until the Result(2) group at
        ' step 160.
        ResultGenArray(63, 2) = Result(3)
        ' Rows 63 to 102 split by third number into 15 rows with Result(4) (63 to 77), 11 with
        ' Result(5) (78 to 88), 6 with Result(6) (89 to 94), 4 with Result(7) (95 to 98), 3 with
        ' Result(8) (99 to 101) and 1 with Result(9) (row 102). That adds up to 40 rows.
        ResultGenArray(63, 3) = Result(4)
        ResultGenArray(63, 4) = Result(5)
        ResultGenArray(63, 5) = Result(6)
        ResultGenArray(63, 6) = Result(13)

        'Step 64
        ResultGenArray(64, 1) = Result(1)
        ' The rows that hold both Result(1) and Result(3) are rows 1 to 21, where Result(3) is
        ' third, and rows 63 to 102, where it is second. That makes 21 + 40 = 61 such rows, one
        ' fewer than the 62 rows that pair Result(1) with Result(2).
        ResultGenArray(64, 2) = Result(3)
        ResultGenArray(64, 3) = Result(4)
        ResultGenArray(64, 4) = Result(5)
        ResultGenArray(64, 5) = Result(7)
        ResultGenArray(64, 6) = Result(11)

        'Step 65
        ResultGenArray(65, 1) = Result(1)
        ResultGenArray(65, 2) = Result(3)
        ResultGenArray(65, 3) = Result(4)
        ResultGenArray(65, 4) = Result(5)
        ResultGenArray(65, 5) = Result(10)
        ResultGenArray(65, 6) = Result(14)

        'Step 66
        ResultGenArray(66, 1) = Result(1)
        ResultGenArray(66, 2) = Result(3)
        ResultGenArray(66, 3) = Result(4)
        ResultGenArray(66, 4) = Result(6)
        ResultGenArray(66, 5) = Result(7)
        ResultGenArray(66, 6) = Result(10)

        'Step 67
        ResultGenArray(67, 1) = Result(1)
        ResultGenArray(67, 2) = Result(3)
        ResultGenArray(67, 3) = Result(4)
        ResultGenArray(67, 4) = Result(6)
        ResultGenArray(67, 5) = Result(8)
        ResultGenArray(67, 6) = Result(12)

        'Step 68
        ResultGenArray(68, 1) = Result(1)
        ResultGenArray(68, 2) = Result(3)
        ResultGenArray(68, 3) = Result(4)
        ResultGenArray(68, 4) = Result(6)
        ResultGenArray(68, 5) = Result(9)
        ResultGenArray(68, 6) = Result(14)

        'Step 69
        ResultGenArray(69, 1) = Result(1)
        ResultGenArray(69, 2) = Result(3)
        ResultGenArray(69, 3) = Result(4)
        ResultGenArray(69, 4) = Result(7)
        ResultGenArray(69, 5) = Result(8)
        ResultGenArray(69, 6) = Result(11)

        'Step 70
        ResultGenArray(70, 1) = Result(1)
        ResultGenArray(70, 2) = Result(3)
        ResultGenArray(70, 3) = Result(4)
        ResultGenArray(70, 4) = Result(7)
        ResultGenArray(70, 5) = Result(9)
        ResultGenArray(70, 6) = Result(13)

        'Step 71
        ResultGenArray(71, 1) = Result(1)
        ResultGenArray(71, 2) = Result(3)
        ResultGenArray(71, 3) = Result(4)
        ResultGenArray(71, 4) = Result(7)
        ResultGenArray(71, 5) = Result(11)
        ResultGenArray(71, 6) = Result(12)

        'Step 72
        ResultGenArray(72, 1) = Result(1)
        ResultGenArray(72, 2) = Result(3)
        ResultGenArray(72, 3) = Result(4)
        ResultGenArray(72, 4) = Result(8)
        ResultGenArray(72, 5) = Result(9)
        ResultGenArray(72, 6) = Result(12)

        'Step 73
        ResultGenArray(73, 1) = Result(1)
        ResultGenArray(73, 2) = Result(3)
        ResultGenArray(73, 3) = Result(4)
        ResultGenArray(73, 4) = Result(8)
        ResultGenArray(73, 5) = Result(10)
        ResultGenArray(73, 6) = Result(13)

        'Step 74
        ResultGenArray(74, 1) = Result(1)
        ResultGenArray(74, 2) = Result(3)
        ResultGenArray(74, 3) = Result(4)
        ResultGenArray(74, 4) = Result(8)
        ResultGenArray(74, 5) = Result(12)
        ResultGenArray(74, 6) = Result(14)

        'Step 75
        ResultGenArray(75, 1) = Result(1)
        ResultGenArray(75, 2) = Result(3)
        ResultGenArray(75, 3) = Result(4)
        ResultGenArray(75, 4) = Result(9)
        ResultGenArray(75, 5) = Result(10)
        ResultGenArray(75, 6) = Result(11)

        'Step 76
        ResultGenArray(76, 1) = Result(1)
        ResultGenArray(76, 2) = Result(3)
        ResultGenArray(76, 3) = Result(4)
        ResultGenArray(76, 4) = Result(10)
        ResultGenArray(76, 5) = Result(12)
        ResultGenArray(76, 6) = Result(13)

        'Step 77
        ResultGenArray(77, 1) = Result(1)
        ResultGenArray(77, 2) = Result(3)
        ResultGenArray(77, 3) = Result(4)
        ResultGenArray(77, 4) = Result(11)
        ResultGenArray(77, 5) = Result(13)
        ResultGenArray(77, 6) = Result(14)

        'Step 78
        ResultGenArray(78, 1) = Result(1)
        ResultGenArray(78, 2) = Result(3)
        ' Row 78 starts the 11 rows that put Result(5) third behind Result(1) and Result(3). Its
        ' positions 1, 3, 5, 6, 7, 14 read 4, 13, 22, 26, 30, 49 with the sample values.
        ResultGenArray(78, 3) = Result(5)
        ResultGenArray(78, 4) = Result(6)
        ResultGenArray(78, 5) = Result(7)
        ResultGenArray(78, 6) = Result(14)

        'Step 79
        ResultGenArray(79, 1) = Result(1)
        ResultGenArray(79, 2) = Result(3)
        ResultGenArray(79, 3) = Result(5)
        ResultGenArray(79, 4) = Result(6)
        ResultGenArray(79, 5) = Result(8)
        ResultGenArray(79, 6) = Result(10)

        'Step 80
        ResultGenArray(80, 1) = Result(1)
        ResultGenArray(80, 2) = Result(3)
        ResultGenArray(80, 3) = Result(5)
        ResultGenArray(80, 4) = Result(6)
        ResultGenArray(80, 5) = Result(9)
        ResultGenArray(80, 6) = Result(10)

        'Step 81
        ResultGenArray(81, 1) = Result(1)
        ResultGenArray(81, 2) = Result(3)
        ResultGenArray(81, 3) = Result(5)
        ResultGenArray(81, 4) = Result(6)
        ResultGenArray(81, 5) = Result(11)
        ResultGenArray(81, 6) = Result(12)

        'Step 82
        ResultGenArray(82, 1) = Result(1)
        ResultGenArray(82, 2) = Result(3)
        ResultGenArray(82, 3) = Result(5)
        ResultGenArray(82, 4) = Result(7)
        ResultGenArray(82, 5) = Result(8)
        ResultGenArray(82, 6) = Result(12)

        'Step 83
        ResultGenArray(83, 1) = Result(1)
        ResultGenArray(83, 2) = Result(3)
        ResultGenArray(83, 3) = Result(5)
        ResultGenArray(83, 4) = Result(7)
        ResultGenArray(83, 5) = Result(10)
        ResultGenArray(83, 6) = Result(13)

        'Step 84
        ResultGenArray(84, 1) = Result(1)
        ResultGenArray(84, 2) = Result(3)
        ResultGenArray(84, 3) = Result(5)
        ResultGenArray(84, 4) = Result(8)
        ResultGenArray(84, 5) = Result(9)
        ResultGenArray(84, 6) = Result(11)

        'Step 85
        ResultGenArray(85, 1) = Result(1)
        ResultGenArray(85, 2) = Result(3)
        ResultGenArray(85, 3) = Result(5)
        ResultGenArray(85, 4) = Result(8)
        ResultGenArray(85, 5) = Result(13)
        ResultGenArray(85, 6) = Result(14)

        'Step 86
        ResultGenArray(86, 1) = Result(1)
        ResultGenArray(86, 2) = Result(3)
        ResultGenArray(86, 3) = Result(5)
        ResultGenArray(86, 4) = Result(9)
        ResultGenArray(86, 5) = Result(12)
        ResultGenArray(86, 6) = Result(14)

        'Step 87
        ResultGenArray(87, 1) = Result(1)
        ResultGenArray(87, 2) = Result(3)
        ResultGenArray(87, 3) = Result(5)
        ResultGenArray(87, 4) = Result(10)
        ResultGenArray(87, 5) = Result(11)
        ResultGenArray(87, 6) = Result(12)

        'Step 88
        ResultGenArray(88, 1) = Result(1)
        ResultGenArray(88, 2) = Result(3)
        ResultGenArray(88, 3) = Result(5)
        ResultGenArray(88, 4) = Result(11)
        ResultGenArray(88, 5) = Result(12)
        ResultGenArray(88, 6) = Result(13)

        'Step 89
        ResultGenArray(89, 1) = Result(1)
        ResultGenArray(89, 2) = Result(3)
        ' Within rows 89 to 94, the fourth position runs 7, 7, 8, 9, 10, 10. Where it repeats, the
        ' fifth position decides the order: 8 comes before 9 in rows 89 and 90, and 11 comes
        ' before 12 in rows 93 and 94.
        ResultGenArray(89, 3) = Result(6)
        ResultGenArray(89, 4) = Result(7)
        ResultGenArray(89, 5) = Result(8)
        ResultGenArray(89, 6) = Result(13)

        'Step 90
        ResultGenArray(90, 1) = Result(1)
        ResultGenArray(90, 2) = Result(3)
        ResultGenArray(90, 3) = Result(6)
        ResultGenArray(90, 4) = Result(7)
        ResultGenArray(90, 5) = Result(9)
        ResultGenArray(90, 6) = Result(11)

        'Step 91
        ResultGenArray(91, 1) = Result(1)
        ResultGenArray(91, 2) = Result(3)
        ResultGenArray(91, 3) = Result(6)
        ResultGenArray(91, 4) = Result(8)
        ResultGenArray(91, 5) = Result(11)
        ResultGenArray(91, 6) = Result(14)

        'Step 92
        ResultGenArray(92, 1) = Result(1)
        ResultGenArray(92, 2) = Result(3)
        ResultGenArray(92, 3) = Result(6)
        ResultGenArray(92, 4) = Result(9)
        ResultGenArray(92, 5) = Result(12)
        ResultGenArray(92, 6) = Result(13)

        'Step 93
        ResultGenArray(93, 1) = Result(1)
        ResultGenArray(93, 2) = Result(3)
        ResultGenArray(93, 3) = Result(6)
        ResultGenArray(93, 4) = Result(10)
        ResultGenArray(93, 5) = Result(11)
        ResultGenArray(93, 6) = Result(13)

        'Step 94
        ResultGenArray(94, 1) = Result(1)
        ResultGenArray(94, 2) = Result(3)
        ResultGenArray(94, 3) = Result(6)
        ResultGenArray(94, 4) = Result(10)
        ResultGenArray(94, 5) = Result(12)
        ResultGenArray(94, 6) = Result(14)

        'Step 95
        ResultGenArray(95, 1) = Result(1)
        ResultGenArray(95, 2) = Result(3)
        ResultGenArray(95, 3) = Result(7)
        ResultGenArray(95, 4) = Result(8)
        ResultGenArray(95, 5) = Result(9)
        ResultGenArray(95, 6) = Result(14)

        'Step 96
        ResultGenArray(96, 1) = Result(1)
        ResultGenArray(96, 2) = Result(3)
        ResultGenArray(96, 3) = Result(7)
        ResultGenArray(96, 4) = Result(9)
        ResultGenArray(96, 5) = Result(10)
        ResultGenArray(96, 6) = Result(12)

        'Step 97
        ResultGenArray(97, 1) = Result(1)
        ResultGenArray(97, 2) = Result(3)
        ResultGenArray(97, 3) = Result(7)
        ResultGenArray(97, 4) = Result(10)
        ResultGenArray(97, 5) = Result(11)
        ResultGenArray(97, 6) = Result(14)

        'Step 98
        ResultGenArray(98, 1) = Result(1)
        ResultGenArray(98, 2) = Result(3)
        ResultGenArray(98, 3) = Result(7)
        ResultGenArray(98, 4) = Result(12)
        ResultGenArray(98, 5) = Result(13)
        ResultGenArray(98, 6) = Result(14)

        'Step 99
        ResultGenArray(99, 1) = Result(1)
        ResultGenArray(99, 2) = Result(3)
        ' Rows 100 and 101 share positions 1, 3, 8, 9 and 11 and differ only in the last column,
        ' 12 against 13.
        ResultGenArray(99, 3) = Result(8)
        ResultGenArray(99, 4) = Result(9)
        ResultGenArray(99, 5) = Result(10)
        ResultGenArray(99, 6) = Result(12)

        'Step 100
        ResultGenArray(100, 1) = Result(1)
        ResultGenArray(100, 2) = Result(3)
        ResultGenArray(100, 3) = Result(8)
        ResultGenArray(100, 4) = Result(9)
        ResultGenArray(100, 5) = Result(11)
        ResultGenArray(100, 6) = Result(12)

        'Step 101
        ResultGenArray(101, 1) = Result(1)
        ResultGenArray(101, 2) = Result(3)
        ResultGenArray(101, 3) = Result(8)
        ResultGenArray(101, 4) = Result(9)
        ResultGenArray(101, 5) = Result(11)
        ResultGenArray(101, 6) = Result(13)

        'Step 102
        ResultGenArray(102, 1) = Result(1)
        ResultGenArray(102, 2) = Result(3)
        ' Row 102 is the only row with Result(1) and Result(3) in front and Result(9) third. With
        ' the sample values it reads 4, 13, 36, 38, 46, 49.
        ResultGenArray(102, 3) = Result(9)
        ResultGenArray(102, 4) = Result(10)
        ResultGenArray(102, 5) = Result(13)
        ResultGenArray(102, 6) = Result(14)

        'Step 103
        ResultGenArray(103, 1) = Result(1)
        ' Steps 103 to 127 pair Result(1) with Result(4) as the second number. From here on,
        ' Result(3) no longer occurs in the Result(1) group.
        ResultGenArray(103, 2) = Result(4)
        ' Rows 103 to 127 split by third number into Result(5) for rows 103 to 113 (11 rows),
        ' Result(6) for 114 to 120 (7), Result(7) for 121 to 123 (3), Result(8) for 124 and 125
        ' (2), and Result(9) for 126 and 127 (2). That gives 25 rows.
        ResultGenArray(103, 3) = Result(5)
        ResultGenArray(103, 4) = Result(6)
        ResultGenArray(103, 5) = Result(8)
        ResultGenArray(103, 6) = Result(14)

        'Step 104
        ResultGenArray(104, 1) = Result(1)
        ' The rows holding both Result(1) and Result(4) are these 25 rows, plus rows 22 to 36 (15)
        ' and 63 to 77 (15), where Result(4) is third, plus rows 1 to 6 (6), where it is fourth.
        ' That makes 25 + 15 + 15 + 6 = 61, the same as for Result(1) with Result(3).
        ResultGenArray(104, 2) = Result(4)
        ResultGenArray(104, 3) = Result(5)
        ResultGenArray(104, 4) = Result(6)
        ResultGenArray(104, 5) = Result(9)
        ResultGenArray(104, 6) = Result(12)

        'Step 105
        ResultGenArray(105, 1) = Result(1)
        ResultGenArray(105, 2) = Result(4)
        ResultGenArray(105, 3) = Result(5)
        ResultGenArray(105, 4) = Result(6)
        ResultGenArray(105, 5) = Result(10)
        ResultGenArray(105, 6) = Result(11)

        'Step 106
        ResultGenArray(106, 1) = Result(1)
        ResultGenArray(106, 2) = Result(4)
        ResultGenArray(106, 3) = Result(5)
        ' Rows 106, 107 and 108 share positions 1, 4, 5, 7 and 8 and end in 9, 10 and 13. With the
        ' sample values row 106 reads 4, 17, 22, 30, 33, 36.
        ResultGenArray(106, 4) = Result(7)
        ResultGenArray(106, 5) = Result(8)
        ResultGenArray(106, 6) = Result(9)

        'Step 107
        ResultGenArray(107, 1) = Result(1)
        ResultGenArray(107, 2) = Result(4)
        ResultGenArray(107, 3) = Result(5)
        ResultGenArray(107, 4) = Result(7)
        ResultGenArray(107, 5) = Result(8)
        ResultGenArray(107, 6) = Result(10)

        'Step 108
        ResultGenArray(108, 1) = Result(1)
        ResultGenArray(108, 2) = Result(4)
        ResultGenArray(108, 3) = Result(5)
        ResultGenArray(108, 4) = Result(7)
        ResultGenArray(108, 5) = Result(8)
        ResultGenArray(108, 6) = Result(13)

        'Step 109
        ResultGenArray(109, 1) = Result(1)
        ResultGenArray(109, 2) = Result(4)
        ResultGenArray(109, 3) = Result(5)
        ResultGenArray(109, 4) = Result(7)
        ResultGenArray(109, 5) = Result(12)
        ResultGenArray(109, 6) = Result(14)

        'Step 110
        ResultGenArray(110, 1) = Result(1)
        ResultGenArray(110, 2) = Result(4)
        ResultGenArray(110, 3) = Result(5)
        ResultGenArray(110, 4) = Result(8)
        ResultGenArray(110, 5) = Result(11)
        ResultGenArray(110, 6) = Result(12)

        'Step 111
        ResultGenArray(111, 1) = Result(1)
        ResultGenArray(111, 2) = Result(4)
        ResultGenArray(111, 3) = Result(5)
        ResultGenArray(111, 4) = Result(9)
        ResultGenArray(111, 5) = Result(10)
        ResultGenArray(111, 6) = Result(13)

        'Step 112
        ResultGenArray(112, 1) = Result(1)
        ResultGenArray(112, 2) = Result(4)
        ResultGenArray(112, 3) = Result(5)
        ResultGenArray(112, 4) = Result(9)
        ResultGenArray(112, 5) = Result(11)
        ResultGenArray(112, 6) = Result(14)

        'Step 113
        ResultGenArray(113, 1) = Result(1)
        ResultGenArray(113, 2) = Result(4)
        ResultGenArray(113, 3) = Result(5)
        ResultGenArray(113, 4) = Result(12)
        ResultGenArray(113, 5) = Result(13)
        ResultGenArray(113, 6) = Result(14)

        'Step 114
        ResultGenArray(114, 1) = Result(1)
        ResultGenArray(114, 2) = Result(4)
        ' Row 114 opens the seven rows with Result(6) third. Among them, rows 114 to 116 have
        ' Result(7) fourth, rows 117 and 118 have Result(8), row 119 has Result(10) and row 120
        ' has Result(11).
        ResultGenArray(114, 3) = Result(6)
        ResultGenArray(114, 4) = Result(7)
        ResultGenArray(114, 5) = Result(8)
        ResultGenArray(114, 6) = Result(14)

        'Step 115
        ResultGenArray(115, 1) = Result(1)
        ResultGenArray(115, 2) = Result(4)
        ResultGenArray(115, 3) = Result(6)
        ResultGenArray(115, 4) = Result(7)
        ResultGenArray(115, 5) = Result(9)
        ResultGenArray(115, 6) = Result(11)

        'Step 116
        ResultGenArray(116, 1) = Result(1)
        ResultGenArray(116, 2) = Result(4)
        ResultGenArray(116, 3) = Result(6)
        ResultGenArray(116, 4) = Result(7)
        ResultGenArray(116, 5) = Result(12)
        ResultGenArray(116, 6) = Result(13)

        'Step 117
        ResultGenArray(117, 1) = Result(1)
        ResultGenArray(117, 2) = Result(4)
        ResultGenArray(117, 3) = Result(6)
        ResultGenArray(117, 4) = Result(8)
        ResultGenArray(117, 5) = Result(9)
        ResultGenArray(117, 6) = Result(10)

        'Step 118
        ResultGenArray(118, 1) = Result(1)
        ResultGenArray(118, 2) = Result(4)
        ResultGenArray(118, 3) = Result(6)
        ResultGenArray(118, 4) = Result(8)
        ResultGenArray(118, 5) = Result(11)
        ResultGenArray(118, 6) = Result(13)

        'Step 119
        ResultGenArray(119, 1) = Result(1)
        ResultGenArray(119, 2) = Result(4)
        ResultGenArray(119, 3) = Result(6)
        ResultGenArray(119, 4) = Result(10)
        ResultGenArray(119, 5) = Result(13)
        ResultGenArray(119, 6) = Result(14)

        'Step 120
        ResultGenArray(120, 1) = Result(1)
        ResultGenArray(120, 2) = Result(4)
        ResultGenArray(120, 3) = Result(6)
        ResultGenArray(120, 4) = Result(11)
        ResultGenArray(120, 5) = Result(12)
        ResultGenArray(120, 6) = Result(14)

        'Step 121
        ResultGenArray(121, 1) = Result(1)
        ResultGenArray(121, 2) = Result(4)
        ' Rows 121 to 123 take Result(7) third, and each of them also holds Result(10). With the
        ' sample values row 121, positions 1, 4, 7, 8, 10, 12, reads 4, 17, 30, 33, 38, 44.
        ResultGenArray(121, 3) = Result(7)
        ResultGenArray(121, 4) = Result(8)
        ResultGenArray(121, 5) = Result(10)
        ResultGenArray(121, 6) = Result(12)

        'Step 122
        ResultGenArray(122, 1) = Result(1)
        ResultGenArray(122, 2) = Result(4)
        ResultGenArray(122, 3) = Result(7)
        ResultGenArray(122, 4) = Result(9)
        ResultGenArray(122, 5) = Result(10)
        ResultGenArray(122, 6) = Result(14)

        'Step 123
        ResultGenArray(123, 1) = Result(1)
        ResultGenArray(123, 2) = Result(4)
        ResultGenArray(123, 3) = Result(7)
        ResultGenArray(123, 4) = Result(10)
        ResultGenArray(123, 5) = Result(11)
        ResultGenArray(123, 6) = Result(13)

        'Step 124
        ResultGenArray(124, 1) = Result(1)
        ResultGenArray(124, 2) = Result(4)
        ' Rows 124 and 125 take Result(8) third and both end in Result(14). Between those, row 124
        ' holds 9 and 13 and row 125 holds 10 and 11.
        ResultGenArray(124, 3) = Result(8)
        ResultGenArray(124, 4) = Result(9)
        ResultGenArray(124, 5) = Result(13)
        ResultGenArray(124, 6) = Result(14)

        'Step 125
        ResultGenArray(125, 1) = Result(1)
        ResultGenArray(125, 2) = Result(4)
        ResultGenArray(125, 3) = Result(8)
        ResultGenArray(125, 4) = Result(10)
        ResultGenArray(125, 5) = Result(11)
        ResultGenArray(125, 6) = Result(14)

        'Step 126
        ResultGenArray(126, 1) = Result(1)
        ResultGenArray(126, 2) = Result(4)
        ' Rows 126 and 127 close the rows with Result(4) second, with Result(9) third. They share
        ' positions 1, 4, 9 and 12. Row 126 adds 10 and 14 and row 127 adds 11 and 13.
        ResultGenArray(126, 3) = Result(9)
        ResultGenArray(126, 4) = Result(10)
        ResultGenArray(126, 5) = Result(12)
        ResultGenArray(126, 6) = Result(14)

        'Step 127
        ResultGenArray(127, 1) = Result(1)
        ResultGenArray(127, 2) = Result(4)
        ResultGenArray(127, 3) = Result(9)
        ResultGenArray(127, 4) = Result(11)
        ResultGenArray(127, 5) = Result(12)
        ResultGenArray(127, 6) = Result(13)

        'Step 128
        ResultGenArray(128, 1) = Result(1)
        ' Steps 128 to 143 pair Result(1) with Result(5) as the second number.
        ResultGenArray(128, 2) = Result(5)
        ' Rows 128 to 143 split by third number into Result(6) for rows 128 to 134 (7 rows),
        ' Result(7) for 135 to 138 (4), Result(8) for 139 to 142 (4) and Result(9) for row 143
        ' (1). That gives 16 rows.
        ResultGenArray(128, 3) = Result(6)
        ResultGenArray(128, 4) = Result(7)
        ResultGenArray(128, 5) = Result(8)
        ResultGenArray(128, 6) = Result(11)

        'Step 129
        ResultGenArray(129, 1) = Result(1)
        ResultGenArray(129, 2) = Result(5)
        ResultGenArray(129, 3) = Result(6)
        ResultGenArray(129, 4) = Result(7)
        ResultGenArray(129, 5) = Result(9)
        ResultGenArray(129, 6) = Result(13)

        'Step 130
        ResultGenArray(130, 1) = Result(1)
        ResultGenArray(130, 2) = Result(5)
        ResultGenArray(130, 3) = Result(6)
        ResultGenArray(130, 4) = Result(7)
        ResultGenArray(130, 5) = Result(10)
        ResultGenArray(130, 6) = Result(14)

        'Step 131
        ResultGenArray(131, 1) = Result(1)
        ResultGenArray(131, 2) = Result(5)
        ResultGenArray(131, 3) = Result(6)
        ResultGenArray(131, 4) = Result(7)
        ResultGenArray(131, 5) = Result(12)
        ResultGenArray(131, 6) = Result(14)

        'Step 132
        ResultGenArray(132, 1) = Result(1)
        ResultGenArray(132, 2) = Result(5)
        ResultGenArray(132, 3) = Result(6)
        ResultGenArray(132, 4) = Result(8)
        ResultGenArray(132, 5) = Result(9)
        ResultGenArray(132, 6) = Result(11)

        'Step 133
        ResultGenArray(133, 1) = Result(1)
        ResultGenArray(133, 2) = Result(5)
        ResultGenArray(133, 3) = Result(6)
        ResultGenArray(133, 4) = Result(10)
        ResultGenArray(133, 5) = Result(12)
        ResultGenArray(133, 6) = Result(13)

        'Step 134
        ResultGenArray(134, 1) = Result(1)
        ResultGenArray(134, 2) = Result(5)
        ResultGenArray(134, 3) = Result(6)
        ResultGenArray(134, 4) = Result(11)
        ResultGenArray(134, 5) = Result(13)
        ResultGenArray(134, 6) = Result(14)

        'Step 135
        ResultGenArray(135, 1) = Result(1)
        ResultGenArray(135, 2) = Result(5)
        ' Rows 135, 136 and 137 share positions 1, 5, 7 and 9 and end in 10-12, 11-13 and 13-14.
        ' Row 138 moves its fourth position to 11.
        ResultGenArray(135, 3) = Result(7)
        ResultGenArray(135, 4) = Result(9)
        ResultGenArray(135, 5) = Result(10)
        ResultGenArray(135, 6) = Result(12)

        'Step 136
        ResultGenArray(136, 1) = Result(1)
        ResultGenArray(136, 2) = Result(5)
        ResultGenArray(136, 3) = Result(7)
        ResultGenArray(136, 4) = Result(9)
        ResultGenArray(136, 5) = Result(11)
        ResultGenArray(136, 6) = Result(13)

        'Step 137
        ResultGenArray(137, 1) = Result(1)
        ResultGenArray(137, 2) = Result(5)
        ResultGenArray(137, 3) = Result(7)
        ResultGenArray(137, 4) = Result(9)
        ResultGenArray(137, 5) = Result(13)
        ResultGenArray(137, 6) = Result(14)

        'Step 138
        ResultGenArray(138, 1) = Result(1)
        ResultGenArray(138, 2) = Result(5)
        ResultGenArray(138, 3) = Result(7)
        ResultGenArray(138, 4) = Result(11)
        ResultGenArray(138, 5) = Result(12)
        ResultGenArray(138, 6) = Result(14)

        'Step 139
        ResultGenArray(139, 1) = Result(1)
        ResultGenArray(139, 2) = Result(5)
        ' Across rows 139 to 142 the fourth position runs 9, 9, 10, 10. Rows 139 and 140 share
        ' positions 1, 5, 8 and 9. Rows 141 and 142 share positions 1, 5, 8 and 10.
        ResultGenArray(139, 3) = Result(8)
        ResultGenArray(139, 4) = Result(9)
        ResultGenArray(139, 5) = Result(11)
        ResultGenArray(139, 6) = Result(14)

        'Step 140
        ResultGenArray(140, 1) = Result(1)
        ResultGenArray(140, 2) = Result(5)
        ResultGenArray(140, 3) = Result(8)
        ResultGenArray(140, 4) = Result(9)
        ResultGenArray(140, 5) = Result(12)
        ResultGenArray(140, 6) = Result(13)

        'Step 141
        ResultGenArray(141, 1) = Result(1)
        ResultGenArray(141, 2) = Result(5)
        ResultGenArray(141, 3) = Result(8)
        ResultGenArray(141, 4) = Result(10)
        ResultGenArray(141, 5) = Result(11)
        ResultGenArray(141, 6) = Result(13)

        'Step 142
        ResultGenArray(142, 1) = Result(1)
        ResultGenArray(142, 2) = Result(5)
        ResultGenArray(142, 3) = Result(8)
        ResultGenArray(142, 4) = Result(10)
        ResultGenArray(142, 5) = Result(12)
        ResultGenArray(142, 6) = Result(14)

        'Step 143
        ResultGenArray(143, 1) = Result(1)
        ResultGenArray(143, 2) = Result(5)
        ' Row 143 is the only row from 128 to 143 with Result(9) third. With the sample values its
        ' positions 1, 5, 9, 10, 11, 14 read 4, 22, 36, 38, 41, 49.
        ResultGenArray(143, 3) = Result(9)
        ResultGenArray(143, 4) = Result(10)
        ResultGenArray(143, 5) = Result(11)
        ResultGenArray(143, 6) = Result(14)

        'Step 144
        ResultGenArray(144, 1) = Result(1)
        ' Steps 144 to 152 pair Result(1) with Result(6) as the second number.
        ResultGenArray(144, 2) = Result(6)
        ' Rows 144 to 152 split by third number into Result(7) for rows 144 to 146 (3 rows),
        ' Result(8) for 147 to 150 (4) and Result(9) for 151 and 152 (2). Rows 147 and 148 share
        ' positions 1, 6, 8, 9 and 10 and end in 13 and 14.
        ResultGenArray(144, 3) = Result(7)
        ResultGenArray(144, 4) = Result(8)
        ResultGenArray(144, 5) = Result(9)
        ResultGenArray(144, 6) = Result(12)

        'Step 145
        ResultGenArray(145, 1) = Result(1)
        ResultGenArray(145, 2) = Result(6)
        ResultGenArray(145, 3) = Result(7)
        ResultGenArray(145, 4) = Result(10)
        ResultGenArray(145, 5) = Result(11)
        ResultGenArray(145, 6) = Result(12)


        'Step 146
        ResultGenArray(146, 1) = Result(1)
        ResultGenArray(146, 2) = Result(6)
        ResultGenArray(146, 3) = Result(7)
        ResultGenArray(146, 4) = Result(11)
        ResultGenArray(146, 5) = Result(13)
        ResultGenArray(146, 6) = Result(14)

        'Step 147
        ResultGenArray(147, 1) = Result(1)
        ResultGenArray(147, 2) = Result(6)
        ResultGenArray(147, 3) = Result(8)
        ResultGenArray(147, 4) = Result(9)
        ResultGenArray(147, 5) = Result(10)
        ResultGenArray(147, 6) = Result(13)

        'Step 148
        ResultGenArray(148, 1) = Result(1)
        ResultGenArray(148, 2) = Result(6)
        ResultGenArray(148, 3) = Result(8)
        ResultGenArray(148, 4) = Result(9)
        ResultGenArray(148, 5) = Result(10)
        ResultGenArray(148, 6) = Result(14)

        'Step 149
        ResultGenArray(149, 1) = Result(1)
        ResultGenArray(149, 2) = Result(6)
        ResultGenArray(149, 3) = Result(8)
        ResultGenArray(149, 4) = Result(10)
        ResultGenArray(149, 5) = Result(11)
        ResultGenArray(149, 6) = Result(12)

        'Step 150
        ResultGenArray(150, 1) = Result(1)
        ResultGenArray(150, 2) = Result(6)
        ResultGenArray(150, 3) = Result(8)
        ResultGenArray(150, 4) = Result(12)
        ResultGenArray(150, 5) = Result(13)
        ResultGenArray(150, 6) = Result(14)

        'Step 151
        ResultGenArray(151, 1) = Result(1)
        ResultGenArray(151, 2) = Result(6)
        ResultGenArray(151, 3) = Result(9)
        ResultGenArray(151, 4) = Result(10)
        ResultGenArray(151, 5) = Result(11)
        ResultGenArray(151, 6) = Result(12)

        'Step 152
        ResultGenArray(152, 1) = Result(1)
        ResultGenArray(152, 2) = Result(6)
        ResultGenArray(152, 3) = Result(9)
        ResultGenArray(152, 4) = Result(11)
        ResultGenArray(152, 5) = Result(13)
        ResultGenArray(152, 6) = Result(14)

        'Step 153
        ResultGenArray(153, 1) = Result(1)
        ' Steps 153 to 158 pair Result(1) with Result(7) as the second number.
        ResultGenArray(153, 2) = Result(7)
        ' Rows 153 to 156 take Result(8) third and rows 157 and 158 take Result(9). Rows 155 and
        ' 156 share positions 1, 7, 8, 11 and 12 and differ only in the last column, 13 against
        ' 14.
        ResultGenArray(153, 3) = Result(8)
        ResultGenArray(153, 4) = Result(9)
        ResultGenArray(153, 5) = Result(10)
        ResultGenArray(153, 6) = Result(11)

        'Step 154
        ResultGenArray(154, 1) = Result(1)
        ResultGenArray(154, 2) = Result(7)
        ResultGenArray(154, 3) = Result(8)
        ResultGenArray(154, 4) = Result(10)
        ResultGenArray(154, 5) = Result(13)
        ResultGenArray(154, 6) = Result(14)

        'Step 155
        ResultGenArray(155, 1) = Result(1)
        ResultGenArray(155, 2) = Result(7)
        ResultGenArray(155, 3) = Result(8)
        ResultGenArray(155, 4) = Result(11)
        ResultGenArray(155, 5) = Result(12)
        ResultGenArray(155, 6) = Result(13)

        'Step 156
        ResultGenArray(156, 1) = Result(1)
        ResultGenArray(156, 2) = Result(7)
        ResultGenArray(156, 3) = Result(8)
        ResultGenArray(156, 4) = Result(11)
        ResultGenArray(156, 5) = Result(12)
        ResultGenArray(156, 6) = Result(14)

        'Step 157
        ResultGenArray(157, 1) = Result(1)
        ResultGenArray(157, 2) = Result(7)
        ResultGenArray(157, 3) = Result(9)
        ResultGenArray(157, 4) = Result(10)
        ResultGenArray(157, 5) = Result(12)
        ResultGenArray(157, 6) = Result(13)

        'Step 158
        ResultGenArray(158, 1) = Result(1)
        ResultGenArray(158, 2) = Result(7)
        ResultGenArray(158, 3) = Result(9)
        ResultGenArray(158, 4) = Result(11)
        ResultGenArray(158, 5) = Result(12)
        ResultGenArray(158, 6) = Result(14)

        'Step 159
        ResultGenArray(159, 1) = Result(1)
        ' Step 159 is the only row in the Result(1) group whose second number is above Result(7).
        ' It is also the last row that uses Result(1) at all.
        ResultGenArray(159, 2) = Result(10)
        ' With the sample values row 159 reads 4, 38, 41, 44, 46, 49. The second-number runs of
        ' the Result(1) group add up as 62 + 40 + 25 + 16 + 9 + 6 + 1 = 159. That matches the 159
        ' rows from 1 to 159.
        ResultGenArray(159, 3) = Result(11)
        ResultGenArray(159, 4) = Result(12)
        ResultGenArray(159, 5) = Result(13)
        ResultGenArray(159, 6) = Result(14)

        'Step 160
        ResultGenArray(160, 1) = Result(2)
        ' Step 160 opens the Result(2) group of 97 rows, which runs through step 256. None of
        ' these rows uses Result(1).
        ResultGenArray(160, 2) = Result(3)
        ' Rows 160 to 200 split by third number into Result(4) for rows 160 to 174 (15 rows),
        ' Result(5) for 175 to 184 (10), Result(6) for 185 to 192 (8) and Result(7) for 193 to 197
        ' (5). After these come one row each with Result(8), Result(9) and Result(10), rows 198,
        ' 199 and 200. That gives 41 rows.
        ResultGenArray(160, 3) = Result(4)
        ResultGenArray(160, 4) = Result(5)
        ResultGenArray(160, 5) = Result(6)
        ResultGenArray(160, 6) = Result(8)

        'Step 161
        ResultGenArray(161, 1) = Result(2)
        ResultGenArray(161, 2) = Result(3)
        ' Result(2) appears in the 62 rows of the Result(1) group that start with positions 1 and
        ' 2, and in all 97 rows of its own group. That makes 62 + 97 = 159, the same count as
        ' Result(1). For 371 rows of six positions spread evenly over fourteen positions, the
        ' count would be 371 × 6 / 14 = 159.
        ResultGenArray(161, 3) = Result(4)
        ResultGenArray(161, 4) = Result(5)
        ResultGenArray(161, 5) = Result(7)
        ResultGenArray(161, 6) = Result(10)

        'Step 162
        ResultGenArray(162, 1) = Result(2)
        ResultGenArray(162, 2) = Result(3)
        ResultGenArray(162, 3) = Result(4)
        ResultGenArray(162, 4) = Result(5)
        ResultGenArray(162, 5) = Result(8)
        ResultGenArray(162, 6) = Result(11)

        'Step 163
        ResultGenArray(163, 1) = Result(2)
        ResultGenArray(163, 2) = Result(3)
        ResultGenArray(163, 3) = Result(4)
        ResultGenArray(163, 4) = Result(5)
        ResultGenArray(163, 5) = Result(13)
        ResultGenArray(163, 6) = Result(14)

        'Step 164
        ResultGenArray(164, 1) = Result(2)
        ResultGenArray(164, 2) = Result(3)
        ResultGenArray(164, 3) = Result(4)
        ResultGenArray(164, 4) = Result(6)
        ResultGenArray(164, 5) = Result(7)
        ResultGenArray(164, 6) = Result(8)

        'Step 165
        ResultGenArray(165, 1) = Result(2)
        ResultGenArray(165, 2) = Result(3)
        ResultGenArray(165, 3) = Result(4)
        ResultGenArray(165, 4) = Result(6)
        ResultGenArray(165, 5) = Result(8)
        ResultGenArray(165, 6) = Result(13)

        'Step 166
        ResultGenArray(166, 1) = Result(2)
        ResultGenArray(166, 2) = Result(3)
        ResultGenArray(166, 3) = Result(4)
        ResultGenArray(166, 4) = Result(6)
        ResultGenArray(166, 5) = Result(9)
        ResultGenArray(166, 6) = Result(10)

        'Step 167
        ResultGenArray(167, 1) = Result(2)
        ResultGenArray(167, 2) = Result(3)
        ResultGenArray(167, 3) = Result(4)
        ResultGenArray(167, 4) = Result(6)
        ResultGenArray(167, 5) = Result(12)
        ResultGenArray(167, 6) = Result(14)

        'Step 168
        ResultGenArray(168, 1) = Result(2)
        ResultGenArray(168, 2) = Result(3)
        ResultGenArray(168, 3) = Result(4)
        ResultGenArray(168, 4) = Result(7)
        ResultGenArray(168, 5) = Result(9)
        ResultGenArray(168, 6) = Result(11)

        'Step 169
        ResultGenArray(169, 1) = Result(2)
        ResultGenArray(169, 2) = Result(3)
        ResultGenArray(169, 3) = Result(4)
        ResultGenArray(169, 4) = Result(7)
        ResultGenArray(169, 5) = Result(12)
        ResultGenArray(169, 6) = Result(13)

        'Step 170
        ResultGenArray(170, 1) = Result(2)
        ResultGenArray(170, 2) = Result(3)
        ResultGenArray(170, 3) = Result(4)
        ResultGenArray(170, 4) = Result(8)
        ResultGenArray(170, 5) = Result(9)
        ResultGenArray(170, 6) = Result(14)

        'Step 171
        ResultGenArray(171, 1) = Result(2)
        ResultGenArray(171, 2) = Result(3)
        ResultGenArray(171, 3) = Result(4)
        ResultGenArray(171, 4) = Result(8)
        ResultGenArray(171, 5) = Result(10)
        ResultGenArray(171, 6) = Result(12)

        'Step 172
        ResultGenArray(172, 1) = Result(2)
        ResultGenArray(172, 2) = Result(3)
        ResultGenArray(172, 3) = Result(4)
        ResultGenArray(172, 4) = Result(9)
        ResultGenArray(172, 5) = Result(12)
        ResultGenArray(172, 6) = Result(13)

        'Step 173
        ResultGenArray(173, 1) = Result(2)
        ResultGenArray(173, 2) = Result(3)
        ResultGenArray(173, 3) = Result(4)
        ResultGenArray(173, 4) = Result(10)
        ResultGenArray(173, 5) = Result(11)
        ResultGenArray(173, 6) = Result(14)

        'Step 174
        ResultGenArray(174, 1) = Result(2)
        ResultGenArray(174, 2) = Result(3)
        ResultGenArray(174, 3) = Result(4)
        ResultGenArray(174, 4) = Result(11)
        ResultGenArray(174, 5) = Result(12)
        ResultGenArray(174, 6) = Result(13)

        'Step 175
        ResultGenArray(175, 1) = Result(2)
        ResultGenArray(175, 2) = Result(3)
        ' Rows 175 to 184 take Result(5) third. The fourth position is 6 in rows 175 to 177, 7 in
        ' rows 178 and 179, 8 in rows 180 and 181, 9 in row 182, and 10 in rows 183 and 184. That
        ' gives 3 + 2 + 2 + 1 + 2 = 10 rows.
        ResultGenArray(175, 3) = Result(5)
        ResultGenArray(175, 4) = Result(6)
        ResultGenArray(175, 5) = Result(7)
        ResultGenArray(175, 6) = Result(11)

        'Step 176
        ResultGenArray(176, 1) = Result(2)
        ResultGenArray(176, 2) = Result(3)
        ResultGenArray(176, 3) = Result(5)
        ResultGenArray(176, 4) = Result(6)
        ResultGenArray(176, 5) = Result(9)
        ResultGenArray(176, 6) = Result(14)

        'Step 177
        ResultGenArray(177, 1) = Result(2)
        ResultGenArray(177, 2) = Result(3)
        ResultGenArray(177, 3) = Result(5)
        ResultGenArray(177, 4) = Result(6)
        ResultGenArray(177, 5) = Result(12)
        ResultGenArray(177, 6) = Result(13)

        'Step 178
        ResultGenArray(178, 1) = Result(2)
        ResultGenArray(178, 2) = Result(3)
        ResultGenArray(178, 3) = Result(5)
        ResultGenArray(178, 4) = Result(7)
        ResultGenArray(178, 5) = Result(8)
        ResultGenArray(178, 6) = Result(13)

        'Step 179
        ResultGenArray(179, 1) = Result(2)
        ResultGenArray(179, 2) = Result(3)
        ResultGenArray(179, 3) = Result(5)
        ResultGenArray(179, 4) = Result(7)
        ResultGenArray(179, 5) = Result(12)
        ResultGenArray(179, 6) = Result(14)

        'Step 180
        ResultGenArray(180, 1) = Result(2)
        ResultGenArray(180, 2) = Result(3)
        ResultGenArray(180, 3) = Result(5)
        ResultGenArray(180, 4) = Result(8)
        ResultGenArray(180, 5) = Result(9)
        ResultGenArray(180, 6) = Result(10)

        'Step 181
        ResultGenArray(181, 1) = Result(2)
        ResultGenArray(181, 2) = Result(3)
        ResultGenArray(181, 3) = Result(5)
        ResultGenArray(181, 4) = Result(8)
        ResultGenArray(181, 5) = Result(12)
        ResultGenArray(181, 6) = Result(14)

        'Step 182
        ResultGenArray(182, 1) = Result(2)
        ResultGenArray(182, 2) = Result(3)
        ResultGenArray(182, 3) = Result(5)
        ResultGenArray(182, 4) = Result(9)
        ResultGenArray(182, 5) = Result(11)
        ResultGenArray(182, 6) = Result(12)

        'Step 183
        ResultGenArray(183, 1) = Result(2)
        ResultGenArray(183, 2) = Result(3)
        ResultGenArray(183, 3) = Result(5)
        ResultGenArray(183, 4) = Result(10)
        ResultGenArray(183, 5) = Result(11)
        ResultGenArray(183, 6) = Result(13)

        'Step 184
        ResultGenArray(184, 1) = Result(2)
        ResultGenArray(184, 2) = Result(3)
        ResultGenArray(184, 3) = Result(5)
        ResultGenArray(184, 4) = Result(10)
        ResultGenArray(184, 5) = Result(12)
        ResultGenArray(184, 6) = Result(14)

        'Step 185
        ResultGenArray(185, 1) = Result(2)
        ResultGenArray(185, 2) = Result(3)
        ' Rows 185 to 192 take Result(6) third. The fourth position is 7 in rows 185 and 186, 8 in
        ' rows 187 to 189, 9 in rows 190 and 191, and 11 in row 192. That gives 2 + 3 + 2 + 1 = 8
        ' rows.
        ResultGenArray(185, 3) = Result(6)
        ResultGenArray(185, 4) = Result(7)
        ResultGenArray(185, 5) = Result(9)
        ResultGenArray(185, 6) = Result(13)

        'Step 186
        ResultGenArray(186, 1) = Result(2)
        ResultGenArray(186, 2) = Result(3)
        ResultGenArray(186, 3) = Result(6)
        ResultGenArray(186, 4) = Result(7)
        ResultGenArray(186, 5) = Result(10)
        ResultGenArray(186, 6) = Result(14)

        'Step 187
        ResultGenArray(187, 1) = Result(2)
        ResultGenArray(187, 2) = Result(3)
        ResultGenArray(187, 3) = Result(6)
        ResultGenArray(187, 4) = Result(8)
        ResultGenArray(187, 5) = Result(10)
        ResultGenArray(187, 6) = Result(13)

        'Step 188
        ResultGenArray(188, 1) = Result(2)
        ResultGenArray(188, 2) = Result(3)
        ResultGenArray(188, 3) = Result(6)
        ResultGenArray(188, 4) = Result(8)
        ResultGenArray(188, 5) = Result(11)
        ResultGenArray(188, 6) = Result(12)

        'Step 189
        ResultGenArray(189, 1) = Result(2)
        ResultGenArray(189, 2) = Result(3)
        ResultGenArray(189, 3) = Result(6)
        ResultGenArray(189, 4) = Result(8)
        ResultGenArray(189, 5) = Result(13)
        ResultGenArray(189, 6) = Result(14)

        'Step 190
        ResultGenArray(190, 1) = Result(2)
        ResultGenArray(190, 2) = Result(3)
        ResultGenArray(190, 3) = Result(6)
        ResultGenArray(190, 4) = Result(9)
        ResultGenArray(190, 5) = Result(10)
        ' Rows 190 and 191 share positions 2, 3, 6, 9 and 10 and differ only in the last column,
        ' 11 against 12.
        ResultGenArray(190, 6) = Result(11)

        'Step 191
        ResultGenArray(191, 1) = Result(2)
        ResultGenArray(191, 2) = Result(3)
        ResultGenArray(191, 3) = Result(6)
        ResultGenArray(191, 4) = Result(9)
        ResultGenArray(191, 5) = Result(10)
        ResultGenArray(191, 6) = Result(12)

        'Step 192
        ResultGenArray(192, 1) = Result(2)
        ResultGenArray(192, 2) = Result(3)
        ResultGenArray(192, 3) = Result(6)
        ResultGenArray(192, 4) = Result(11)
        ResultGenArray(192, 5) = Result(13)
        ResultGenArray(192, 6) = Result(14)

        'Step 193
        ResultGenArray(193, 1) = Result(2)
        ResultGenArray(193, 2) = Result(3)
        ' Rows 193 to 197 take Result(7) third. The fourth position is 8 in rows 193 and 194, 9 in
        ' rows 195 and 196, and 10 in row 197.
        ResultGenArray(193, 3) = Result(7)
        ResultGenArray(193, 4) = Result(8)
        ResultGenArray(193, 5) = Result(9)
        ResultGenArray(193, 6) = Result(12)

        'Step 194
        ResultGenArray(194, 1) = Result(2)
        ResultGenArray(194, 2) = Result(3)
        ResultGenArray(194, 3) = Result(7)
        ResultGenArray(194, 4) = Result(8)
        ResultGenArray(194, 5) = Result(11)
        ResultGenArray(194, 6) = Result(14)

        'Step 195
        ResultGenArray(195, 1) = Result(2)
        ResultGenArray(195, 2) = Result(3)
        ResultGenArray(195, 3) = Result(7)
        ResultGenArray(195, 4) = Result(9)
        ResultGenArray(195, 5) = Result(10)
        ResultGenArray(195, 6) = Result(13)

        'Step 196
        ResultGenArray(196, 1) = Result(2)
        ResultGenArray(196, 2) = Result(3)
        ResultGenArray(196, 3) = Result(7)
        ResultGenArray(196, 4) = Result(9)
        ResultGenArray(196, 5) = Result(13)
        ResultGenArray(196, 6) = Result(14)

        'Step 197
        ResultGenArray(197, 1) = Result(2)
        ResultGenArray(197, 2) = Result(3)
        ResultGenArray(197, 3) = Result(7)
        ResultGenArray(197, 4) = Result(10)
        ResultGenArray(197, 5) = Result(11)
        ResultGenArray(197, 6) = Result(12)

        'Step 198
        ResultGenArray(198, 1) = Result(2)
        ResultGenArray(198, 2) = Result(3)
        ' Row 198 is the only row that puts Result(8) third behind Result(2) and Result(3). With
        ' the sample values its positions 2, 3, 8, 9, 11, 13 read 9, 13, 33, 36, 41, 46.
        ResultGenArray(198, 3) = Result(8)
        ResultGenArray(198, 4) = Result(9)
        ResultGenArray(198, 5) = Result(11)
        ResultGenArray(198, 6) = Result(13)

        'Step 199
        ResultGenArray(199, 1) = Result(2)
        ResultGenArray(199, 2) = Result(3)
        ResultGenArray(199, 3) = Result(9)
        ResultGenArray(199, 4) = Result(10)
        ResultGenArray(199, 5) = Result(12)
        ResultGenArray(199, 6) = Result(14)

        'Step 200
        ResultGenArray(200, 1) = Result(2)
        ResultGenArray(200, 2) = Result(3)
        ResultGenArray(200, 3) = Result(10)
        ResultGenArray(200, 4) = Result(12)
        ResultGenArray(200, 5) = Result(13)
        ' Row 200 is the last row holding both Result(2) and Result(3), because later rows of the
        ' Result(2) group have a second position of 4 or more. Adding rows 1 to 21 gives 21 + 41 =
        ' 62 rows with that pair. With the sample values row 200 reads 9, 13, 38, 44, 46, 49.
        ResultGenArray(200, 6) = Result(14)

        'Step 201
        ResultGenArray(201, 1) = Result(2)
        ' Steps 201 to 226 pair Result(2) with Result(4) as the second number.
        ResultGenArray(201, 2) = Result(4)
        ' Rows 201 to 226 split by third number into Result(5) for rows 201 to 210 (10 rows),
        ' Result(6) for 211 to 217 (7), Result(7) for 218 to 221 (4) and Result(8) for 222 to 224
        ' (3). After these come Result(9) in row 225 and Result(10) in row 226. That gives 26
        ' rows.
        ResultGenArray(201, 3) = Result(5)
        ResultGenArray(201, 4) = Result(6)
        ResultGenArray(201, 5) = Result(9)
        ResultGenArray(201, 6) = Result(14)

        'Step 202
        ResultGenArray(202, 1) = Result(2)
        ResultGenArray(202, 2) = Result(4)
        ResultGenArray(202, 3) = Result(5)
        ResultGenArray(202, 4) = Result(6)
        ResultGenArray(202, 5) = Result(10)
        ' Rows 201, 202 and 203 share positions 2, 4, 5, 6 and 14 and differ only in the fifth
        ' column, which runs 9, 10, 11.
        ResultGenArray(202, 6) = Result(14)

        'Step 203
        ResultGenArray(203, 1) = Result(2)
        ResultGenArray(203, 2) = Result(4)
        ResultGenArray(203, 3) = Result(5)
        ResultGenArray(203, 4) = Result(6)
        ResultGenArray(203, 5) = Result(11)
        ResultGenArray(203, 6) = Result(14)

        'Step 204
        ResultGenArray(204, 1) = Result(2)
        ResultGenArray(204, 2) = Result(4)
        ResultGenArray(204, 3) = Result(5)
        ResultGenArray(204, 4) = Result(6)
        ResultGenArray(204, 5) = Result(12)
        ResultGenArray(204, 6) = Result(13)

        'Step 205
        ResultGenArray(205, 1) = Result(2)
        ResultGenArray(205, 2) = Result(4)
        ResultGenArray(205, 3) = Result(5)
        ResultGenArray(205, 4) = Result(7)
        ResultGenArray(205, 5) = Result(8)
        ResultGenArray(205, 6) = Result(14)

        'Step 206
        ResultGenArray(206, 1) = Result(2)
        ResultGenArray(206, 2) = Result(4)
        ResultGenArray(206, 3) = Result(5)
        ResultGenArray(206, 4) = Result(7)
        ResultGenArray(206, 5) = Result(9)
        ResultGenArray(206, 6) = Result(13)

        'Step 207
        ResultGenArray(207, 1) = Result(2)
        ResultGenArray(207, 2) = Result(4)
        ResultGenArray(207, 3) = Result(5)
        ResultGenArray(207, 4) = Result(7)
        ResultGenArray(207, 5) = Result(11)
        ResultGenArray(207, 6) = Result(12)

        'Step 208
        ResultGenArray(208, 1) = Result(2)
        ResultGenArray(208, 2) = Result(4)
        ResultGenArray(208, 3) = Result(5)
        ResultGenArray(208, 4) = Result(8)
        ResultGenArray(208, 5) = Result(9)
        ResultGenArray(208, 6) = Result(12)

        'Step 209
        ResultGenArray(209, 1) = Result(2)
        ResultGenArray(209, 2) = Result(4)
        ResultGenArray(209, 3) = Result(5)
        ResultGenArray(209, 4) = Result(8)
        ResultGenArray(209, 5) = Result(10)
        ResultGenArray(209, 6) = Result(13)

        'Step 210
        ResultGenArray(210, 1) = Result(2)
        ResultGenArray(210, 2) = Result(4)
        ResultGenArray(210, 3) = Result(5)
        ResultGenArray(210, 4) = Result(9)
        ResultGenArray(210, 5) = Result(10)
        ResultGenArray(210, 6) = Result(11)

        'Step 211
        ResultGenArray(211, 1) = Result(2)
        ResultGenArray(211, 2) = Result(4)
        ' Rows 211 and 212 share positions 2, 4, 6, 7 and 8 and differ only in the last column, 9
        ' against 12. With the sample values row 211 reads 9, 17, 26, 30, 33, 36.
        ResultGenArray(211, 3) = Result(6)
        ResultGenArray(211, 4) = Result(7)
        ResultGenArray(211, 5) = Result(8)
        ResultGenArray(211, 6) = Result(9)

        'Step 212
        ResultGenArray(212, 1) = Result(2)
        ResultGenArray(212, 2) = Result(4)
        ResultGenArray(212, 3) = Result(6)
        ResultGenArray(212, 4) = Result(7)
        ResultGenArray(212, 5) = Result(8)
        ResultGenArray(212, 6) = Result(12)

        'Step 213
        ResultGenArray(213, 1) = Result(2)
        ResultGenArray(213, 2) = Result(4)
        ResultGenArray(213, 3) = Result(6)
        ResultGenArray(213, 4) = Result(7)
        ResultGenArray(213, 5) = Result(10)
        ResultGenArray(213, 6) = Result(11)

        'Step 214
        ResultGenArray(214, 1) = Result(2)
        ResultGenArray(214, 2) = Result(4)
        ResultGenArray(214, 3) = Result(6)
        ResultGenArray(214, 4) = Result(7)
        ResultGenArray(214, 5) = Result(13)
        ResultGenArray(214, 6) = Result(14)

        'Step 215
        ResultGenArray(215, 1) = Result(2)
        ResultGenArray(215, 2) = Result(4)
        ResultGenArray(215, 3) = Result(6)
        ResultGenArray(215, 4) = Result(8)
        ResultGenArray(215, 5) = Result(10)
        ResultGenArray(215, 6) = Result(11)

        'Step 216
        ResultGenArray(216, 1) = Result(2)
        ResultGenArray(216, 2) = Result(4)
        ResultGenArray(216, 3) = Result(6)
        ResultGenArray(216, 4) = Result(9)
        ResultGenArray(216, 5) = Result(11)
        ResultGenArray(216, 6) = Result(12)

        'Step 217
        ResultGenArray(217, 1) = Result(2)
        ResultGenArray(217, 2) = Result(4)
        ResultGenArray(217, 3) = Result(6)
        ResultGenArray(217, 4) = Result(10)
        ResultGenArray(217, 5) = Result(11)
        ResultGenArray(217, 6) = Result(13)

        'Step 218
        ResultGenArray(218, 1) = Result(2)
        ResultGenArray(218, 2) = Result(4)
        ' Rows 218 to 221 take Result(7) third, and their fourth position runs 8, 9, 9, 10. Rows
        ' 219 and 220 share positions 2, 4, 7, 9 and 12.
        ResultGenArray(218, 3) = Result(7)
        ResultGenArray(218, 4) = Result(8)
        ResultGenArray(218, 5) = Result(11)
        ResultGenArray(218, 6) = Result(13)

        'Step 219
        ResultGenArray(219, 1) = Result(2)
        ResultGenArray(219, 2) = Result(4)
        ResultGenArray(219, 3) = Result(7)
        ResultGenArray(219, 4) = Result(9)
        ResultGenArray(219, 5) = Result(10)
        ResultGenArray(219, 6) = Result(12)

        'Step 220
        ResultGenArray(220, 1) = Result(2)
        ResultGenArray(220, 2) = Result(4)
        ResultGenArray(220, 3) = Result(7)
        ResultGenArray(220, 4) = Result(9)
        ResultGenArray(220, 5) = Result(12)
        ResultGenArray(220, 6) = Result(14)

        'Step 221
        ResultGenArray(221, 1) = Result(2)
        ResultGenArray(221, 2) = Result(4)
        ResultGenArray(221, 3) = Result(7)
        ResultGenArray(221, 4) = Result(10)
        ResultGenArray(221, 5) = Result(13)
        ResultGenArray(221, 6) = Result(14)

        'Step 222
        ResultGenArray(222, 1) = Result(2)
        ResultGenArray(222, 2) = Result(4)
        ' Rows 222 to 224 take Result(8) third, and their fourth position runs 9, 10, 11. Rows 223
        ' and 224 both end in Result(14).
        ResultGenArray(222, 3) = Result(8)
        ResultGenArray(222, 4) = Result(9)
        ResultGenArray(222, 5) = Result(10)
        ResultGenArray(222, 6) = Result(13)

        'Step 223
        ResultGenArray(223, 1) = Result(2)
        ResultGenArray(223, 2) = Result(4)
        ResultGenArray(223, 3) = Result(8)
        ResultGenArray(223, 4) = Result(10)
        ResultGenArray(223, 5) = Result(13)
        ResultGenArray(223, 6) = Result(14)

        'Step 224
        ResultGenArray(224, 1) = Result(2)
        ResultGenArray(224, 2) = Result(4)
        ResultGenArray(224, 3) = Result(8)
        ResultGenArray(224, 4) = Result(11)
        ResultGenArray(224, 5) = Result(12)
        ResultGenArray(224, 6) = Result(14)

        'Step 225
        ResultGenArray(225, 1) = Result(2)
        ResultGenArray(225, 2) = Result(4)
        ResultGenArray(225, 3) = Result(9)
        ResultGenArray(225, 4) = Result(11)
        ResultGenArray(225, 5) = Result(13)
        ResultGenArray(225, 6) = Result(14)

        'Step 226
        ResultGenArray(226, 1) = Result(2)
        ResultGenArray(226, 2) = Result(4)
        ResultGenArray(226, 3) = Result(10)
        ResultGenArray(226, 4) = Result(12)
        ResultGenArray(226, 5) = Result(13)
        ResultGenArray(226, 6) = Result(14)

        'Step 227
        ResultGenArray(227, 1) = Result(2)
        ' Steps 227 to 242 pair Result(2) with Result(5) as the second number.
        ResultGenArray(227, 2) = Result(5)
        ' Rows 227 to 242 split by third number into Result(6) for rows 227 to 233 (7 rows),
        ' Result(7) for 234 to 237 (4), Result(8) for 238 to 240 (3) and Result(9) for 241 and 242
        ' (2). That gives 16 rows.
        ResultGenArray(227, 3) = Result(6)
        ResultGenArray(227, 4) = Result(7)
        ResultGenArray(227, 5) = Result(8)
        ResultGenArray(227, 6) = Result(14)

        'Step 228
        ResultGenArray(228, 1) = Result(2)
        ResultGenArray(228, 2) = Result(5)
        ResultGenArray(228, 3) = Result(6)
        ResultGenArray(228, 4) = Result(7)
        ResultGenArray(228, 5) = Result(9)
        ResultGenArray(228, 6) = Result(12)

        'Step 229
        ResultGenArray(229, 1) = Result(2)
        ResultGenArray(229, 2) = Result(5)
        ResultGenArray(229, 3) = Result(6)
        ResultGenArray(229, 4) = Result(7)
        ResultGenArray(229, 5) = Result(10)
        ResultGenArray(229, 6) = Result(13)

        'Step 230
        ResultGenArray(230, 1) = Result(2)
        ResultGenArray(230, 2) = Result(5)
        ResultGenArray(230, 3) = Result(6)
        ResultGenArray(230, 4) = Result(8)
        ResultGenArray(230, 5) = Result(9)
        ResultGenArray(230, 6) = Result(10)

        'Step 231
        ResultGenArray(231, 1) = Result(2)
        ResultGenArray(231, 2) = Result(5)
        ResultGenArray(231, 3) = Result(6)
        ResultGenArray(231, 4) = Result(9)
        ResultGenArray(231, 5) = Result(11)
        ResultGenArray(231, 6) = Result(13)

        'Step 232
        ResultGenArray(232, 1) = Result(2)
        ResultGenArray(232, 2) = Result(5)
        ResultGenArray(232, 3) = Result(6)
        ResultGenArray(232, 4) = Result(10)
        ResultGenArray(232, 5) = Result(11)
        ResultGenArray(232, 6) = Result(12)

        'Step 233
        ResultGenArray(233, 1) = Result(2)
        ResultGenArray(233, 2) = Result(5)
        ResultGenArray(233, 3) = Result(6)
        ResultGenArray(233, 4) = Result(12)
        ResultGenArray(233, 5) = Result(13)
        ResultGenArray(233, 6) = Result(14)

        'Step 234
        ResultGenArray(234, 1) = Result(2)
        ResultGenArray(234, 2) = Result(5)
        ' Rows 234 to 237 take Result(7) third, and their fourth position runs 8, 8, 9, 11.
        ResultGenArray(234, 3) = Result(7)
        ResultGenArray(234, 4) = Result(8)
        ResultGenArray(234, 5) = Result(9)
        ResultGenArray(234, 6) = Result(11)

        'Step 235
        ResultGenArray(235, 1) = Result(2)
        ResultGenArray(235, 2) = Result(5)
        ResultGenArray(235, 3) = Result(7)
        ResultGenArray(235, 4) = Result(8)
        ResultGenArray(235, 5) = Result(10)
        ResultGenArray(235, 6) = Result(12)

        'Step 236
        ResultGenArray(236, 1) = Result(2)
        ResultGenArray(236, 2) = Result(5)
        ResultGenArray(236, 3) = Result(7)
        ResultGenArray(236, 4) = Result(9)
        ResultGenArray(236, 5) = Result(10)
        ResultGenArray(236, 6) = Result(14)

        'Step 237
        ResultGenArray(237, 1) = Result(2)
        ResultGenArray(237, 2) = Result(5)
        ResultGenArray(237, 3) = Result(7)
        ResultGenArray(237, 4) = Result(11)
        ResultGenArray(237, 5) = Result(13)
        ResultGenArray(237, 6) = Result(14)

        'Step 238
        ResultGenArray(238, 1) = Result(2)
        ResultGenArray(238, 2) = Result(5)
        ' Rows 238 to 240 take Result(8) third, and their fourth position runs 9, 10, 11. With the
        ' sample values row 238, positions 2, 5, 8, 9, 13, 14, reads 9, 22, 33, 36, 46, 49.
        ResultGenArray(238, 3) = Result(8)
        ResultGenArray(238, 4) = Result(9)
        ResultGenArray(238, 5) = Result(13)
        ResultGenArray(238, 6) = Result(14)

        'Step 239
        ResultGenArray(239, 1) = Result(2)
        ResultGenArray(239, 2) = Result(5)
        ResultGenArray(239, 3) = Result(8)
        ResultGenArray(239, 4) = Result(10)
        ResultGenArray(239, 5) = Result(11)
        ResultGenArray(239, 6) = Result(14)

        'Step 240
        ResultGenArray(240, 1) = Result(2)
        ResultGenArray(240, 2) = Result(5)
        ResultGenArray(240, 3) = Result(8)
        ResultGenArray(240, 4) = Result(11)
        ResultGenArray(240, 5) = Result(12)
        ResultGenArray(240, 6) = Result(13)

        'Step 241
        ResultGenArray(241, 1) = Result(2)
        ResultGenArray(241, 2) = Result(5)
        ResultGenArray(241, 3) = Result(9)
        ResultGenArray(241, 4) = Result(10)
        ResultGenArray(241, 5) = Result(12)
        ResultGenArray(241, 6) = Result(13)

        'Step 242
        ResultGenArray(242, 1) = Result(2)
        ResultGenArray(242, 2) = Result(5)
        ResultGenArray(242, 3) = Result(9)
        ResultGenArray(242, 4) = Result(11)
        ResultGenArray(242, 5) = Result(12)
        ResultGenArray(242, 6) = Result(14)

        'Step 243
        ResultGenArray(243, 1) = Result(2)
        ' Steps 243 to 249 pair Result(2) with Result(6) as the second number.
        ResultGenArray(243, 2) = Result(6)
        ' Rows 243 to 249 split by third number into Result(7) for rows 243 to 245, Result(8) for
        ' 246 to 248 and Result(9) for row 249. That gives 3 + 3 + 1 = 7 rows.
        ResultGenArray(243, 3) = Result(7)
        ResultGenArray(243, 4) = Result(8)
        ResultGenArray(243, 5) = Result(11)
        ResultGenArray(243, 6) = Result(13)

        'Step 244
        ResultGenArray(244, 1) = Result(2)
        ResultGenArray(244, 2) = Result(6)
        ResultGenArray(244, 3) = Result(7)
        ResultGenArray(244, 4) = Result(10)
        ResultGenArray(244, 5) = Result(12)
        ResultGenArray(244, 6) = Result(13)

        'Step 245
        ResultGenArray(245, 1) = Result(2)
        ResultGenArray(245, 2) = Result(6)
        ResultGenArray(245, 3) = Result(7)
        ResultGenArray(245, 4) = Result(11)
        ResultGenArray(245, 5) = Result(12)
        ResultGenArray(245, 6) = Result(14)

        'Step 246
        ResultGenArray(246, 1) = Result(2)
        ResultGenArray(246, 2) = Result(6)
        ResultGenArray(246, 3) = Result(8)
        ResultGenArray(246, 4) = Result(9)
        ResultGenArray(246, 5) = Result(11)
        ResultGenArray(246, 6) = Result(14)

        'Step 247
        ResultGenArray(247, 1) = Result(2)
        ResultGenArray(247, 2) = Result(6)
        ResultGenArray(247, 3) = Result(8)
        ResultGenArray(247, 4) = Result(9)
        ResultGenArray(247, 5) = Result(12)
        ResultGenArray(247, 6) = Result(13)

        'Step 248
        ResultGenArray(248, 1) = Result(2)
        ResultGenArray(248, 2) = Result(6)
        ResultGenArray(248, 3) = Result(8)
        ResultGenArray(248, 4) = Result(10)
        ResultGenArray(248, 5) = Result(12)
        ResultGenArray(248, 6) = Result(14)

        'Step 249
        ResultGenArray(249, 1) = Result(2)
        ResultGenArray(249, 2) = Result(6)
        ResultGenArray(249, 3) = Result(9)
        ResultGenArray(249, 4) = Result(10)
        ResultGenArray(249, 5) = Result(13)
        ResultGenArray(249, 6) = Result(14)

        'Step 250
        ResultGenArray(250, 1) = Result(2)
        ' Steps 250 to 254 pair Result(2) with Result(7) as the second number.
        ResultGenArray(250, 2) = Result(7)
        ' Rows 250 to 254 split by third number into Result(8) for rows 250 to 252 and Result(9)
        ' for rows 253 and 254. That gives 3 + 2 = 5 rows.
        ResultGenArray(250, 3) = Result(8)
        ResultGenArray(250, 4) = Result(9)
        ResultGenArray(250, 5) = Result(10)
        ResultGenArray(250, 6) = Result(14)

        'Step 251
        ResultGenArray(251, 1) = Result(2)
        ResultGenArray(251, 2) = Result(7)
        ResultGenArray(251, 3) = Result(8)
        ResultGenArray(251, 4) = Result(10)
        ResultGenArray(251, 5) = Result(11)
        ResultGenArray(251, 6) = Result(13)

        'Step 252
        ResultGenArray(252, 1) = Result(2)
        ResultGenArray(252, 2) = Result(7)
        ResultGenArray(252, 3) = Result(8)
        ResultGenArray(252, 4) = Result(12)
        ResultGenArray(252, 5) = Result(13)
        ResultGenArray(252, 6) = Result(14)

        'Step 253
        ResultGenArray(253, 1) = Result(2)
        ResultGenArray(253, 2) = Result(7)
        ResultGenArray(253, 3) = Result(9)
        ResultGenArray(253, 4) = Result(10)
        ResultGenArray(253, 5) = Result(11)
        ResultGenArray(253, 6) = Result(14)

        'Step 254
        ResultGenArray(254, 1) = Result(2)
        ResultGenArray(254, 2) = Result(7)
        ResultGenArray(254, 3) = Result(9)
        ResultGenArray(254, 4) = Result(11)
        ResultGenArray(254, 5) = Result(12)
        ResultGenArray(254, 6) = Result(13)

        'Step 255
        ResultGenArray(255, 1) = Result(2)
        ' Step 255 is the only row that pairs Result(2) with Result(8) as the second number.
        ResultGenArray(255, 2) = Result(8)
        ' Row 255 follows Result(2) with the five consecutive positions 8 to 12. With the sample
        ' values it reads 9, 33, 36, 38, 41, 44.
        ResultGenArray(255, 3) = Result(9)
        ResultGenArray(255, 4) = Result(10)
        ResultGenArray(255, 5) = Result(11)
        ResultGenArray(255, 6) = Result(12)

        'Step 256
        ResultGenArray(256, 1) = Result(2)
        ' Step 256 is the last row that uses Result(2), and it pairs it with Result(10) to
        ' Result(14).
        ResultGenArray(256, 2) = Result(10)
        ' The second-number runs of the Result(2) group add up as 41 + 26 + 16 + 7 + 5 + 1 + 1 =
        ' 97. With the sample values row 256 reads 9, 38, 41, 44, 46, 49.
        ResultGenArray(256, 3) = Result(11)
        ResultGenArray(256, 4) = Result(12)
        ResultGenArray(256, 5) = Result(13)
        ResultGenArray(256, 6) = Result(14)

        'Step 257
        ResultGenArray(257, 1) = Result(3)
        ' Step 257 opens the Result(3) group of 57 rows, which runs through step 313. None of
        ' these rows uses Result(1) or Result(2).
        ResultGenArray(257, 2) = Result(4)
        ' Rows 257 to 281 split by third number into Result(5) for rows 257 to 267 (11 rows),
        ' Result(6) for 268 to 274 (7), Result(7) for 275 to 278 (4), Result(8) for row 279 (1)
        ' and Result(9) for 280 and 281 (2). That gives 25 rows. Result(3) appears in 21 + 40 rows
        ' of the Result(1) group, 41 rows of the Result(2) group and all 57 rows of its own group.
        ' That makes 159, as for Result(1) and Result(2).
        ResultGenArray(257, 3) = Result(5)
        ResultGenArray(257, 4) = Result(6)
        ResultGenArray(257, 5) = Result(7)
        ResultGenArray(257, 6) = Result(13)

        'Step 258
        ResultGenArray(258, 1) = Result(3)
        ResultGenArray(258, 2) = Result(4)
        ResultGenArray(258, 3) = Result(5)
        ResultGenArray(258, 4) = Result(6)
        ResultGenArray(258, 5) = Result(9)
        ResultGenArray(258, 6) = Result(11)

        'Step 259
        ResultGenArray(259, 1) = Result(3)
        ResultGenArray(259, 2) = Result(4)
        ResultGenArray(259, 3) = Result(5)
        ResultGenArray(259, 4) = Result(6)
        ResultGenArray(259, 5) = Result(10)
        ResultGenArray(259, 6) = Result(13)

        'Step 260
        ResultGenArray(260, 1) = Result(3)
        ResultGenArray(260, 2) = Result(4)
        ResultGenArray(260, 3) = Result(5)
        ResultGenArray(260, 4) = Result(6)
        ResultGenArray(260, 5) = Result(12)
        ResultGenArray(260, 6) = Result(14)

        'Step 261
        ResultGenArray(261, 1) = Result(3)
        ResultGenArray(261, 2) = Result(4)
        ResultGenArray(261, 3) = Result(5)
        ResultGenArray(261, 4) = Result(7)
        ResultGenArray(261, 5) = Result(8)
        ResultGenArray(261, 6) = Result(12)

        'Step 262
        ResultGenArray(262, 1) = Result(3)
        ResultGenArray(262, 2) = Result(4)
        ResultGenArray(262, 3) = Result(5)
        ResultGenArray(262, 4) = Result(7)
        ResultGenArray(262, 5) = Result(9)
        ResultGenArray(262, 6) = Result(14)

        'Step 263
        ResultGenArray(263, 1) = Result(3)
        ResultGenArray(263, 2) = Result(4)
        ResultGenArray(263, 3) = Result(5)
        ResultGenArray(263, 4) = Result(8)
        ResultGenArray(263, 5) = Result(9)
        ResultGenArray(263, 6) = Result(13)

        'Step 264
        ResultGenArray(264, 1) = Result(3)
        ResultGenArray(264, 2) = Result(4)
        ResultGenArray(264, 3) = Result(5)
        ResultGenArray(264, 4) = Result(8)
        ResultGenArray(264, 5) = Result(10)
        ResultGenArray(264, 6) = Result(11)

        'Step 265
        ResultGenArray(265, 1) = Result(3)
        ResultGenArray(265, 2) = Result(4)
        ResultGenArray(265, 3) = Result(5)
        ResultGenArray(265, 4) = Result(8)
        ResultGenArray(265, 5) = Result(11)
        ResultGenArray(265, 6) = Result(14)

        'Step 266
        ResultGenArray(266, 1) = Result(3)
        ResultGenArray(266, 2) = Result(4)
        ResultGenArray(266, 3) = Result(5)
        ResultGenArray(266, 4) = Result(9)
        ResultGenArray(266, 5) = Result(10)
        ResultGenArray(266, 6) = Result(12)

        'Step 267
        ResultGenArray(267, 1) = Result(3)
        ResultGenArray(267, 2) = Result(4)
        ResultGenArray(267, 3) = Result(5)
        ResultGenArray(267, 4) = Result(11)
        ResultGenArray(267, 5) = Result(12)
        ResultGenArray(267, 6) = Result(13)

        'Step 268
        ResultGenArray(268, 1) = Result(3)
        ResultGenArray(268, 2) = Result(4)
        ' Rows 268 to 274 take Result(6) third. The fourth position is 7 in rows 268 and 269, 8 in
        ' rows 270 and 271, and then 9, 10 and 12 in rows 272, 273 and 274.
        ResultGenArray(268, 3) = Result(6)
        ResultGenArray(268, 4) = Result(7)
        ResultGenArray(268, 5) = Result(9)
        ResultGenArray(268, 6) = Result(12)

        'Step 269
        ResultGenArray(269, 1) = Result(3)
        ResultGenArray(269, 2) = Result(4)
        ResultGenArray(269, 3) = Result(6)
        ResultGenArray(269, 4) = Result(7)
        ResultGenArray(269, 5) = Result(11)
        ResultGenArray(269, 6) = Result(14)

        'Step 270
        ResultGenArray(270, 1) = Result(3)
        ResultGenArray(270, 2) = Result(4)
        ResultGenArray(270, 3) = Result(6)
        ResultGenArray(270, 4) = Result(8)
        ResultGenArray(270, 5) = Result(9)
        ResultGenArray(270, 6) = Result(11)

        'Step 271
        ResultGenArray(271, 1) = Result(3)
        ResultGenArray(271, 2) = Result(4)
        ResultGenArray(271, 3) = Result(6)
        ResultGenArray(271, 4) = Result(8)
        ResultGenArray(271, 5) = Result(10)
        ResultGenArray(271, 6) = Result(14)

        'Step 272
        ResultGenArray(272, 1) = Result(3)
        ResultGenArray(272, 2) = Result(4)
        ResultGenArray(272, 3) = Result(6)
        ResultGenArray(272, 4) = Result(9)
        ResultGenArray(272, 5) = Result(11)
        ResultGenArray(272, 6) = Result(13)

        'Step 273
        ResultGenArray(273, 1) = Result(3)
        ResultGenArray(273, 2) = Result(4)
        ResultGenArray(273, 3) = Result(6)
        ResultGenArray(273, 4) = Result(10)
        ResultGenArray(273, 5) = Result(11)
        ResultGenArray(273, 6) = Result(12)

        'Step 274
        ResultGenArray(274, 1) = Result(3)
        ResultGenArray(274, 2) = Result(4)
        ResultGenArray(274, 3) = Result(6)
        ResultGenArray(274, 4) = Result(12)
        ResultGenArray(274, 5) = Result(13)
        ResultGenArray(274, 6) = Result(14)

        'Step 275
        ResultGenArray(275, 1) = Result(3)
        ResultGenArray(275, 2) = Result(4)
        ' Rows 275 to 278 take Result(7) third. Rows 275 and 276 have Result(8) fourth and rows
        ' 277 and 278 have Result(10) fourth.
        ResultGenArray(275, 3) = Result(7)
        ResultGenArray(275, 4) = Result(8)
        ResultGenArray(275, 5) = Result(9)
        ResultGenArray(275, 6) = Result(10)

        'Step 276
        ResultGenArray(276, 1) = Result(3)
        ResultGenArray(276, 2) = Result(4)
        ResultGenArray(276, 3) = Result(7)
        ResultGenArray(276, 4) = Result(8)
        ResultGenArray(276, 5) = Result(13)
        ResultGenArray(276, 6) = Result(14)

        'Step 277
        ResultGenArray(277, 1) = Result(3)
        ResultGenArray(277, 2) = Result(4)
        ResultGenArray(277, 3) = Result(7)
        ResultGenArray(277, 4) = Result(10)
        ResultGenArray(277, 5) = Result(11)
        ResultGenArray(277, 6) = Result(13)

        'Step 278
        ResultGenArray(278, 1) = Result(3)
        ResultGenArray(278, 2) = Result(4)
        ResultGenArray(278, 3) = Result(7)
        ResultGenArray(278, 4) = Result(10)
        ResultGenArray(278, 5) = Result(12)
        ResultGenArray(278, 6) = Result(14)

        'Step 279
        ResultGenArray(279, 1) = Result(3)
        ResultGenArray(279, 2) = Result(4)
        ' Row 279 is the only row that puts Result(8) third behind Result(3) and Result(4). With
        ' the sample values its positions 3, 4, 8, 11, 12, 13 read 13, 17, 33, 41, 44, 46.
        ResultGenArray(279, 3) = Result(8)
        ResultGenArray(279, 4) = Result(11)
        ResultGenArray(279, 5) = Result(12)
        ResultGenArray(279, 6) = Result(13)

        'Step 280
        ResultGenArray(280, 1) = Result(3)
        ResultGenArray(280, 2) = Result(4)
        ' Rows 280 and 281 share positions 3, 4, 9 and 14. Row 280 adds 10 and 13 and row 281 adds
        ' 11 and 12.
        ResultGenArray(280, 3) = Result(9)
        ResultGenArray(280, 4) = Result(10)
        ResultGenArray(280, 5) = Result(13)
        ResultGenArray(280, 6) = Result(14)

        'Step 281
        ResultGenArray(281, 1) = Result(3)
        ResultGenArray(281, 2) = Result(4)
        ResultGenArray(281, 3) = Result(9)
        ResultGenArray(281, 4) = Result(11)
        ResultGenArray(281, 5) = Result(12)
        ResultGenArray(281, 6) = Result(14)

        'Step 282
        ResultGenArray(282, 1) = Result(3)
        ' Steps 282 to 297 pair Result(3) with Result(5) as the second number.
        ResultGenArray(282, 2) = Result(5)
        ' Rows 282 to 297 split by third number into Result(6) for rows 282 to 288 (7 rows),
        ' Result(7) for 289 to 293 (5), Result(8) for row 294 (1), Result(9) for 295 and 296 (2)
        ' and Result(11) for row 297 (1). That gives 16 rows. Rows 284 and 285 share positions 3,
        ' 5, 6, 8 and 9 and end in 12 and 14.
        ResultGenArray(282, 3) = Result(6)
        ResultGenArray(282, 4) = Result(7)
        ResultGenArray(282, 5) = Result(8)
        ResultGenArray(282, 6) = Result(9)

        'Step 283
        ResultGenArray(283, 1) = Result(3)
        ResultGenArray(283, 2) = Result(5)
        ResultGenArray(283, 3) = Result(6)
        ResultGenArray(283, 4) = Result(7)
        ResultGenArray(283, 5) = Result(10)
        ResultGenArray(283, 6) = Result(12)

        'Step 284
        ResultGenArray(284, 1) = Result(3)
        ResultGenArray(284, 2) = Result(5)
        ResultGenArray(284, 3) = Result(6)
        ResultGenArray(284, 4) = Result(8)
        ResultGenArray(284, 5) = Result(9)
        ResultGenArray(284, 6) = Result(12)


        'Step 285
        ResultGenArray(285, 1) = Result(3)
        ResultGenArray(285, 2) = Result(5)
        ResultGenArray(285, 3) = Result(6)
        ResultGenArray(285, 4) = Result(8)
        ResultGenArray(285, 5) = Result(9)
        ResultGenArray(285, 6) = Result(14)

        'Step 286
        ResultGenArray(286, 1) = Result(3)
        ResultGenArray(286, 2) = Result(5)
        ResultGenArray(286, 3) = Result(6)
        ResultGenArray(286, 4) = Result(8)
        ResultGenArray(286, 5) = Result(11)
        ResultGenArray(286, 6) = Result(13)

        'Step 287
        ResultGenArray(287, 1) = Result(3)
        ResultGenArray(287, 2) = Result(5)
        ResultGenArray(287, 3) = Result(6)
        ResultGenArray(287, 4) = Result(9)
        ResultGenArray(287, 5) = Result(13)
        ResultGenArray(287, 6) = Result(14)

        'Step 288
        ResultGenArray(288, 1) = Result(3)
        ResultGenArray(288, 2) = Result(5)
        ResultGenArray(288, 3) = Result(6)
        ResultGenArray(288, 4) = Result(10)
        ResultGenArray(288, 5) = Result(11)
        ResultGenArray(288, 6) = Result(14)

        'Step 289
        ResultGenArray(289, 1) = Result(3)
        ResultGenArray(289, 2) = Result(5)
        ' Rows 289 to 293 take Result(7) third. The fourth position is 8 in rows 289 and 290, 9 in
        ' rows 291 and 292, and 11 in row 293.
        ResultGenArray(289, 3) = Result(7)
        ResultGenArray(289, 4) = Result(8)
        ResultGenArray(289, 5) = Result(10)
        ResultGenArray(289, 6) = Result(14)

        'Step 290
        ResultGenArray(290, 1) = Result(3)
        ResultGenArray(290, 2) = Result(5)
        ResultGenArray(290, 3) = Result(7)
        ResultGenArray(290, 4) = Result(8)
        ResultGenArray(290, 5) = Result(11)
        ResultGenArray(290, 6) = Result(12)


        'Step 291
        ResultGenArray(291, 1) = Result(3)
        ResultGenArray(291, 2) = Result(5)
        ResultGenArray(291, 3) = Result(7)
        ResultGenArray(291, 4) = Result(9)
        ResultGenArray(291, 5) = Result(10)
        ResultGenArray(291, 6) = Result(11)

        'Step 292
        ResultGenArray(292, 1) = Result(3)
        ResultGenArray(292, 2) = Result(5)
        ResultGenArray(292, 3) = Result(7)
        ResultGenArray(292, 4) = Result(9)
        ResultGenArray(292, 5) = Result(12)
        ResultGenArray(292, 6) = Result(13)


        'Step 293
        ResultGenArray(293, 1) = Result(3)
        ResultGenArray(293, 2) = Result(5)
        ResultGenArray(293, 3) = Result(7)
        ResultGenArray(293, 4) = Result(11)
        ResultGenArray(293, 5) = Result(13)
        ResultGenArray(293, 6) = Result(14)

        'Step 294
        ResultGenArray(294, 1) = Result(3)
        ResultGenArray(294, 2) = Result(5)
        ' Row 294 is the only row from 282 to 297 with Result(8) third. With the sample values its
        ' positions 3, 5, 8, 10, 12, 13 read 13, 22, 33, 38, 44, 46.
        ResultGenArray(294, 3) = Result(8)
        ResultGenArray(294, 4) = Result(10)
        ResultGenArray(294, 5) = Result(12)
        ResultGenArray(294, 6) = Result(13)

        'Step 295
        ResultGenArray(295, 1) = Result(3)
        ResultGenArray(295, 2) = Result(5)
        ResultGenArray(295, 3) = Result(9)
        ResultGenArray(295, 4) = Result(10)
        ResultGenArray(295, 5) = Result(13)
        ResultGenArray(295, 6) = Result(14)

        'Step 296
        ResultGenArray(296, 1) = Result(3)
        ResultGenArray(296, 2) = Result(5)
        ResultGenArray(296, 3) = Result(9)
        ResultGenArray(296, 4) = Result(11)
        ResultGenArray(296, 5) = Result(13)
        ResultGenArray(296, 6) = Result(14)

        'Step 297
        ResultGenArray(297, 1) = Result(3)
        ResultGenArray(297, 2) = Result(5)
        ' Row 297 is the only row from 282 to 297 whose third number is Result(11), so it ends
        ' with the top four positions 11 to 14. With the sample values it reads 13, 22, 41, 44,
        ' 46, 49.
        ResultGenArray(297, 3) = Result(11)
        ResultGenArray(297, 4) = Result(12)
        ResultGenArray(297, 5) = Result(13)
        ResultGenArray(297, 6) = Result(14)

        'Step 298
        ResultGenArray(298, 1) = Result(3)
        ' Steps 298 to 305 pair Result(3) with Result(6) as the second number.
        ResultGenArray(298, 2) = Result(6)
        ' Rows 298 to 305 split by third number into Result(7) for rows 298 to 302 (5 rows),
        ' Result(8) for rows 303 and 304 (2) and Result(9) for row 305 (1). That gives 8 rows.
        ResultGenArray(298, 3) = Result(7)
        ResultGenArray(298, 4) = Result(8)
        ResultGenArray(298, 5) = Result(10)
        ResultGenArray(298, 6) = Result(11)

        'Step 299
        ResultGenArray(299, 1) = Result(3)
        ResultGenArray(299, 2) = Result(6)
        ResultGenArray(299, 3) = Result(7)
        ResultGenArray(299, 4) = Result(8)
        ResultGenArray(299, 5) = Result(12)
        ResultGenArray(299, 6) = Result(14)

        'Step 300
        ResultGenArray(300, 1) = Result(3)
        ResultGenArray(300, 2) = Result(6)
        ResultGenArray(300, 3) = Result(7)
        ResultGenArray(300, 4) = Result(9)
        ResultGenArray(300, 5) = Result(10)
        ResultGenArray(300, 6) = Result(14)

        'Step 301
        ResultGenArray(301, 1) = Result(3)
        ResultGenArray(301, 2) = Result(6)
        ResultGenArray(301, 3) = Result(7)
        ResultGenArray(301, 4) = Result(10)
        ResultGenArray(301, 5) = Result(13)
        ResultGenArray(301, 6) = Result(14)

        'Step 302
        ResultGenArray(302, 1) = Result(3)
        ResultGenArray(302, 2) = Result(6)
        ResultGenArray(302, 3) = Result(7)
        ResultGenArray(302, 4) = Result(11)
        ResultGenArray(302, 5) = Result(12)
        ResultGenArray(302, 6) = Result(13)

        'Step 303
        ResultGenArray(303, 1) = Result(3)
        ResultGenArray(303, 2) = Result(6)
        ResultGenArray(303, 3) = Result(8)
        ResultGenArray(303, 4) = Result(9)
        ResultGenArray(303, 5) = Result(10)
        ResultGenArray(303, 6) = Result(13)

        'Step 304
        ResultGenArray(304, 1) = Result(3)
        ResultGenArray(304, 2) = Result(6)
        ResultGenArray(304, 3) = Result(8)
        ResultGenArray(304, 4) = Result(10)
        ResultGenArray(304, 5) = Result(12)
        ResultGenArray(304, 6) = Result(13)


        'Step 305
        ResultGenArray(305, 1) = Result(3)
        ResultGenArray(305, 2) = Result(6)
        ResultGenArray(305, 3) = Result(9)
        ResultGenArray(305, 4) = Result(11)
        ResultGenArray(305, 5) = Result(12)
        ResultGenArray(305, 6) = Result(14)

        'Step 306
        ResultGenArray(306, 1) = Result(3)
        ' Steps 306 to 308 pair Result(3) with Result(7) as the second number.
        ResultGenArray(306, 2) = Result(7)
        ' Rows 306 and 307 take Result(8) third and row 308 takes Result(9). With the sample
        ' values row 306 reads 13, 30, 33, 36, 41, 46.
        ResultGenArray(306, 3) = Result(8)
        ResultGenArray(306, 4) = Result(9)
        ResultGenArray(306, 5) = Result(11)
        ResultGenArray(306, 6) = Result(13)

        'Step 307
        ResultGenArray(307, 1) = Result(3)
        ResultGenArray(307, 2) = Result(7)
        ResultGenArray(307, 3) = Result(8)
        ResultGenArray(307, 4) = Result(10)
        ResultGenArray(307, 5) = Result(12)
        ResultGenArray(307, 6) = Result(13)


        'Step 308
        ResultGenArray(308, 1) = Result(3)
        ResultGenArray(308, 2) = Result(7)
        ResultGenArray(308, 3) = Result(9)
        ResultGenArray(308, 4) = Result(11)
        ResultGenArray(308, 5) = Result(12)
        ResultGenArray(308, 6) = Result(14)

        'Step 309
        ResultGenArray(309, 1) = Result(3)
        ' Steps 309 to 312 pair Result(3) with Result(8) as the second number.
        ResultGenArray(309, 2) = Result(8)
        ' Rows 309 and 310 take Result(9) third and rows 311 and 312 take Result(10). Rows 311 and
        ' 312 share positions 3, 8, 10, 11 and 14 and differ only in the fifth column, 12 against
        ' 13.
        ResultGenArray(309, 3) = Result(9)
        ResultGenArray(309, 4) = Result(10)
        ResultGenArray(309, 5) = Result(11)
        ResultGenArray(309, 6) = Result(14)

        'Step 310
        ResultGenArray(310, 1) = Result(3)
        ResultGenArray(310, 2) = Result(8)
        ResultGenArray(310, 3) = Result(9)
        ResultGenArray(310, 4) = Result(12)
        ResultGenArray(310, 5) = Result(13)
        ResultGenArray(310, 6) = Result(14)

        'Step 311
        ResultGenArray(311, 1) = Result(3)
        ResultGenArray(311, 2) = Result(8)
        ResultGenArray(311, 3) = Result(10)
        ResultGenArray(311, 4) = Result(11)
        ResultGenArray(311, 5) = Result(12)
        ResultGenArray(311, 6) = Result(14)

        'Step 312
        ResultGenArray(312, 1) = Result(3)
        ResultGenArray(312, 2) = Result(8)
        ResultGenArray(312, 3) = Result(10)
        ResultGenArray(312, 4) = Result(11)
        ResultGenArray(312, 5) = Result(13)
        ResultGenArray(312, 6) = Result(14)

        'Step 313
        ResultGenArray(313, 1) = Result(3)
        ' Step 313 is the last row that uses Result(3), and it pairs it with Result(9) to
        ' Result(13).
        ResultGenArray(313, 2) = Result(9)
        ' The second-number runs of the Result(3) group add up as 25 + 16 + 8 + 3 + 4 + 1 = 57.
        ' With the sample values row 313 reads 13, 36, 38, 41, 44, 46.
        ResultGenArray(313, 3) = Result(10)
        ResultGenArray(313, 4) = Result(11)
        ResultGenArray(313, 5) = Result(12)
        ResultGenArray(313, 6) = Result(13)

        'Step 314
        ResultGenArray(314, 1) = Result(4)
        ' Step 314 opens the Result(4) group of 32 rows, which runs through step 345. Positions
        ' below 4 no longer occur from here on.
        ResultGenArray(314, 2) = Result(5)
        ' Rows 314 to 329 split by third number into Result(6) for rows 314 to 320 (7 rows),
        ' Result(7) for 321 to 323 (3), Result(8) for 324 to 326 (3), Result(9) for row 327 (1)
        ' and Result(10) for 328 and 329 (2). That gives 16 rows. Result(4) appears in 6 + 15 + 15
        ' + 25 = 61 rows of the Result(1) group, 15 + 26 = 41 of the Result(2) group, 25 of the
        ' Result(3) group and all 32 of its own group. That makes 159.
        ResultGenArray(314, 3) = Result(6)
        ResultGenArray(314, 4) = Result(7)
        ResultGenArray(314, 5) = Result(8)
        ResultGenArray(314, 6) = Result(11)

        'Step 315
        ResultGenArray(315, 1) = Result(4)
        ResultGenArray(315, 2) = Result(5)
        ResultGenArray(315, 3) = Result(6)
        ResultGenArray(315, 4) = Result(7)
        ResultGenArray(315, 5) = Result(9)
        ResultGenArray(315, 6) = Result(10)

        'Step 316
        ResultGenArray(316, 1) = Result(4)
        ResultGenArray(316, 2) = Result(5)
        ResultGenArray(316, 3) = Result(6)
        ResultGenArray(316, 4) = Result(7)
        ResultGenArray(316, 5) = Result(11)
        ResultGenArray(316, 6) = Result(12)


        'Step 317
        ResultGenArray(317, 1) = Result(4)
        ' Rows 316 and 317 share positions 4, 5, 6, 7 and 11 and differ only in the last column,
        ' 12 against 13.
        ResultGenArray(317, 2) = Result(5)
        ResultGenArray(317, 3) = Result(6)
        ResultGenArray(317, 4) = Result(7)
        ResultGenArray(317, 5) = Result(11)
        ResultGenArray(317, 6) = Result(13)

        'Step 318
        ResultGenArray(318, 1) = Result(4)
        ResultGenArray(318, 2) = Result(5)
        ResultGenArray(318, 3) = Result(6)
        ResultGenArray(318, 4) = Result(7)
        ResultGenArray(318, 5) = Result(13)
        ResultGenArray(318, 6) = Result(14)

        'Step 319
        ResultGenArray(319, 1) = Result(4)
        ResultGenArray(319, 2) = Result(5)
        ResultGenArray(319, 3) = Result(6)
        ResultGenArray(319, 4) = Result(8)
        ResultGenArray(319, 5) = Result(9)
        ResultGenArray(319, 6) = Result(13)

        'Step 320
        ResultGenArray(320, 1) = Result(4)
        ResultGenArray(320, 2) = Result(5)
        ResultGenArray(320, 3) = Result(6)
        ResultGenArray(320, 4) = Result(8)
        ResultGenArray(320, 5) = Result(10)
        ResultGenArray(320, 6) = Result(12)

        'Step 321
        ResultGenArray(321, 1) = Result(4)
        ResultGenArray(321, 2) = Result(5)
        ' Rows 321 to 323 take Result(7) third, and their fourth position runs 9, 10, 10. Rows 322
        ' and 323 share positions 4, 5, 7 and 10.
        ResultGenArray(321, 3) = Result(7)
        ResultGenArray(321, 4) = Result(9)
        ResultGenArray(321, 5) = Result(11)
        ResultGenArray(321, 6) = Result(12)

        'Step 322
        ResultGenArray(322, 1) = Result(4)
        ResultGenArray(322, 2) = Result(5)
        ResultGenArray(322, 3) = Result(7)
        ResultGenArray(322, 4) = Result(10)
        ResultGenArray(322, 5) = Result(11)
        ResultGenArray(322, 6) = Result(14)

        'Step 323
        ResultGenArray(323, 1) = Result(4)
        ResultGenArray(323, 2) = Result(5)
        ResultGenArray(323, 3) = Result(7)
        ResultGenArray(323, 4) = Result(10)
        ResultGenArray(323, 5) = Result(12)
        ResultGenArray(323, 6) = Result(13)

        'Step 324
        ResultGenArray(324, 1) = Result(4)
        ResultGenArray(324, 2) = Result(5)
        ' Rows 324 to 326 take Result(8) third, and their fourth position runs 9, 9, 12. Rows 324
        ' and 325 share positions 4, 5, 8 and 9.
        ResultGenArray(324, 3) = Result(8)
        ResultGenArray(324, 4) = Result(9)
        ResultGenArray(324, 5) = Result(10)
        ResultGenArray(324, 6) = Result(14)

        'Step 325
        ResultGenArray(325, 1) = Result(4)
        ResultGenArray(325, 2) = Result(5)
        ResultGenArray(325, 3) = Result(8)
        ResultGenArray(325, 4) = Result(9)
        ResultGenArray(325, 5) = Result(11)
        ResultGenArray(325, 6) = Result(13)

        'Step 326
        ResultGenArray(326, 1) = Result(4)
        ResultGenArray(326, 2) = Result(5)
        ResultGenArray(326, 3) = Result(8)
        ResultGenArray(326, 4) = Result(12)
        ResultGenArray(326, 5) = Result(13)
        ResultGenArray(326, 6) = Result(14)

        'Step 327
        ResultGenArray(327, 1) = Result(4)
        ResultGenArray(327, 2) = Result(5)
        ' Row 327 is the only row from 314 to 329 with Result(9) third. With the sample values its
        ' positions 4, 5, 9, 12, 13, 14 read 17, 22, 36, 44, 46, 49.
        ResultGenArray(327, 3) = Result(9)
        ResultGenArray(327, 4) = Result(12)
        ResultGenArray(327, 5) = Result(13)
        ResultGenArray(327, 6) = Result(14)

        'Step 328
        ResultGenArray(328, 1) = Result(4)
        ResultGenArray(328, 2) = Result(5)
        ' Rows 328 and 329 share positions 4, 5, 10, 11 and 14 and differ only in the fifth
        ' column, 12 against 13.
        ResultGenArray(328, 3) = Result(10)
        ResultGenArray(328, 4) = Result(11)
        ResultGenArray(328, 5) = Result(12)
        ResultGenArray(328, 6) = Result(14)

        'Step 329
        ResultGenArray(329, 1) = Result(4)
        ResultGenArray(329, 2) = Result(5)
        ResultGenArray(329, 3) = Result(10)
        ResultGenArray(329, 4) = Result(11)
        ResultGenArray(329, 5) = Result(13)
        ResultGenArray(329, 6) = Result(14)

        'Step 330
        ResultGenArray(330, 1) = Result(4)
        ' Steps 330 to 337 pair Result(4) with Result(6) as the second number.
        ResultGenArray(330, 2) = Result(6)
        ' Rows 330 to 337 split by third number into Result(7) for rows 330 to 332, Result(8) for
        ' 333 to 335 and Result(9) for 336 and 337. That gives 3 + 3 + 2 = 8 rows.
        ResultGenArray(330, 3) = Result(7)
        ResultGenArray(330, 4) = Result(8)
        ResultGenArray(330, 5) = Result(10)
        ResultGenArray(330, 6) = Result(13)


        'Step 331
        ResultGenArray(331, 1) = Result(4)
        ResultGenArray(331, 2) = Result(6)
        ResultGenArray(331, 3) = Result(7)
        ResultGenArray(331, 4) = Result(9)
        ResultGenArray(331, 5) = Result(13)
        ResultGenArray(331, 6) = Result(14)

        'Step 332
        ResultGenArray(332, 1) = Result(4)
        ResultGenArray(332, 2) = Result(6)
        ResultGenArray(332, 3) = Result(7)
        ResultGenArray(332, 4) = Result(10)
        ResultGenArray(332, 5) = Result(12)
        ResultGenArray(332, 6) = Result(14)

        'Step 333
        ResultGenArray(333, 1) = Result(4)
        ResultGenArray(333, 2) = Result(6)
        ResultGenArray(333, 3) = Result(8)
        ResultGenArray(333, 4) = Result(9)
        ResultGenArray(333, 5) = Result(12)
        ResultGenArray(333, 6) = Result(14)

        'Step 334
        ResultGenArray(334, 1) = Result(4)
        ResultGenArray(334, 2) = Result(6)
        ResultGenArray(334, 3) = Result(8)
        ResultGenArray(334, 4) = Result(11)
        ResultGenArray(334, 5) = Result(12)
        ResultGenArray(334, 6) = Result(13)

        'Step 335
        ResultGenArray(335, 1) = Result(4)
        ResultGenArray(335, 2) = Result(6)
        ResultGenArray(335, 3) = Result(8)
        ResultGenArray(335, 4) = Result(11)
        ResultGenArray(335, 5) = Result(13)
        ResultGenArray(335, 6) = Result(14)

        'Step 336
        ResultGenArray(336, 1) = Result(4)
        ResultGenArray(336, 2) = Result(6)
        ResultGenArray(336, 3) = Result(9)
        ResultGenArray(336, 4) = Result(10)
        ResultGenArray(336, 5) = Result(11)
        ResultGenArray(336, 6) = Result(14)


        'Step 337
        ResultGenArray(337, 1) = Result(4)
        ResultGenArray(337, 2) = Result(6)
        ResultGenArray(337, 3) = Result(9)
        ResultGenArray(337, 4) = Result(10)
        ResultGenArray(337, 5) = Result(12)
        ResultGenArray(337, 6) = Result(13)


        'Step 338
        ResultGenArray(338, 1) = Result(4)
        ' Steps 338 to 343 pair Result(4) with Result(7) as the second number.
        ResultGenArray(338, 2) = Result(7)
        ' Rows 338 to 343 split by third number into Result(8) for rows 338 to 341 (4 rows),
        ' Result(9) for row 342 and Result(11) for row 343. Rows 338 and 339 share positions 4, 7,
        ' 8 and 9.
        ResultGenArray(338, 3) = Result(8)
        ResultGenArray(338, 4) = Result(9)
        ResultGenArray(338, 5) = Result(11)
        ResultGenArray(338, 6) = Result(14)

        'Step 339
        ResultGenArray(339, 1) = Result(4)
        ResultGenArray(339, 2) = Result(7)
        ResultGenArray(339, 3) = Result(8)
        ResultGenArray(339, 4) = Result(9)
        ResultGenArray(339, 5) = Result(12)
        ResultGenArray(339, 6) = Result(13)

        'Step 340
        ResultGenArray(340, 1) = Result(4)
        ResultGenArray(340, 2) = Result(7)
        ResultGenArray(340, 3) = Result(8)
        ResultGenArray(340, 4) = Result(10)
        ResultGenArray(340, 5) = Result(11)
        ResultGenArray(340, 6) = Result(12)

        'Step 341
        ResultGenArray(341, 1) = Result(4)
        ResultGenArray(341, 2) = Result(7)
        ResultGenArray(341, 3) = Result(8)
        ResultGenArray(341, 4) = Result(10)
        ResultGenArray(341, 5) = Result(12)
        ResultGenArray(341, 6) = Result(14)

        'Step 342
        ResultGenArray(342, 1) = Result(4)
        ResultGenArray(342, 2) = Result(7)
        ResultGenArray(342, 3) = Result(9)
        ResultGenArray(342, 4) = Result(10)
        ResultGenArray(342, 5) = Result(11)
        ResultGenArray(342, 6) = Result(13)


        'Step 343
        ResultGenArray(343, 1) = Result(4)
        ResultGenArray(343, 2) = Result(7)
        ' Row 343 ends, like row 297, with the top four positions 11 to 14. With the sample values
        ' it reads 17, 30, 41, 44, 46, 49.
        ResultGenArray(343, 3) = Result(11)
        ResultGenArray(343, 4) = Result(12)
        ResultGenArray(343, 5) = Result(13)
        ResultGenArray(343, 6) = Result(14)

        'Step 344
        ResultGenArray(344, 1) = Result(4)
        ' Steps 344 and 345 pair Result(4) with Result(8). They are the last rows that use
        ' Result(4).
        ResultGenArray(344, 2) = Result(8)
        ' The second-number runs of the Result(4) group add up as 16 + 8 + 6 + 2 = 32. With the
        ' sample values row 344 reads 17, 33, 36, 38, 41, 44.
        ResultGenArray(344, 3) = Result(9)
        ResultGenArray(344, 4) = Result(10)
        ResultGenArray(344, 5) = Result(11)
        ResultGenArray(344, 6) = Result(12)

        'Step 345
        ResultGenArray(345, 1) = Result(4)
        ResultGenArray(345, 2) = Result(8)
        ResultGenArray(345, 3) = Result(10)
        ResultGenArray(345, 4) = Result(11)
        ResultGenArray(345, 5) = Result(12)
        ResultGenArray(345, 6) = Result(13)

        'Step 346
        ResultGenArray(346, 1) = Result(5)
        ' Step 346 opens the Result(5) group of 14 rows, which runs through step 359.
        ResultGenArray(346, 2) = Result(6)
        ' Rows 346 to 353 split by third number into Result(7) for rows 346 to 348, Result(8) for
        ' 349 and 350 and Result(9) for 351 to 353. That gives 3 + 2 + 3 = 8 rows.
        ResultGenArray(346, 3) = Result(7)
        ResultGenArray(346, 4) = Result(8)
        ResultGenArray(346, 5) = Result(10)
        ResultGenArray(346, 6) = Result(11)

        'Step 347
        ResultGenArray(347, 1) = Result(5)
        ResultGenArray(347, 2) = Result(6)
        ResultGenArray(347, 3) = Result(7)
        ResultGenArray(347, 4) = Result(8)
        ResultGenArray(347, 5) = Result(12)
        ResultGenArray(347, 6) = Result(13)

        'Step 348
        ResultGenArray(348, 1) = Result(5)
        ResultGenArray(348, 2) = Result(6)
        ResultGenArray(348, 3) = Result(7)
        ResultGenArray(348, 4) = Result(9)
        ResultGenArray(348, 5) = Result(11)
        ResultGenArray(348, 6) = Result(14)

        'Step 349
        ResultGenArray(349, 1) = Result(5)
        ResultGenArray(349, 2) = Result(6)
        ResultGenArray(349, 3) = Result(8)
        ResultGenArray(349, 4) = Result(10)
        ResultGenArray(349, 5) = Result(13)
        ResultGenArray(349, 6) = Result(14)

        'Step 350
        ResultGenArray(350, 1) = Result(5)
        ResultGenArray(350, 2) = Result(6)
        ResultGenArray(350, 3) = Result(8)
        ResultGenArray(350, 4) = Result(11)
        ResultGenArray(350, 5) = Result(12)
        ResultGenArray(350, 6) = Result(14)

        'Step 351
        ResultGenArray(351, 1) = Result(5)
        ResultGenArray(351, 2) = Result(6)
        ResultGenArray(351, 3) = Result(9)
        ResultGenArray(351, 4) = Result(10)
        ResultGenArray(351, 5) = Result(11)
        ResultGenArray(351, 6) = Result(13)


        'Step 352
        ResultGenArray(352, 1) = Result(5)
        ResultGenArray(352, 2) = Result(6)
        ResultGenArray(352, 3) = Result(9)
        ResultGenArray(352, 4) = Result(10)
        ResultGenArray(352, 5) = Result(12)
        ResultGenArray(352, 6) = Result(14)

        'Step 353
        ResultGenArray(353, 1) = Result(5)
        ResultGenArray(353, 2) = Result(6)
        ResultGenArray(353, 3) = Result(9)
        ResultGenArray(353, 4) = Result(11)
        ResultGenArray(353, 5) = Result(12)
        ResultGenArray(353, 6) = Result(13)

        'Step 354
        ResultGenArray(354, 1) = Result(5)
        ' Steps 354 to 358 pair Result(5) with Result(7) as the second number.
        ResultGenArray(354, 2) = Result(7)
        ' Rows 354 to 356 take Result(8) third and rows 357 and 358 take Result(10). Rows 354 and
        ' 355 share positions 5, 7, 8 and 9.
        ResultGenArray(354, 3) = Result(8)
        ResultGenArray(354, 4) = Result(9)
        ResultGenArray(354, 5) = Result(10)
        ResultGenArray(354, 6) = Result(13)


        'Step 355
        ResultGenArray(355, 1) = Result(5)
        ResultGenArray(355, 2) = Result(7)
        ResultGenArray(355, 3) = Result(8)
        ResultGenArray(355, 4) = Result(9)
        ResultGenArray(355, 5) = Result(12)
        ResultGenArray(355, 6) = Result(14)

        'Step 356
        ResultGenArray(356, 1) = Result(5)
        ResultGenArray(356, 2) = Result(7)
        ResultGenArray(356, 3) = Result(8)
        ResultGenArray(356, 4) = Result(11)
        ResultGenArray(356, 5) = Result(13)
        ResultGenArray(356, 6) = Result(14)

        'Step 357
        ResultGenArray(357, 1) = Result(5)
        ResultGenArray(357, 2) = Result(7)
        ResultGenArray(357, 3) = Result(10)
        ResultGenArray(357, 4) = Result(11)
        ResultGenArray(357, 5) = Result(12)
        ResultGenArray(357, 6) = Result(13)

        'Step 358
        ResultGenArray(358, 1) = Result(5)
        ResultGenArray(358, 2) = Result(7)
        ResultGenArray(358, 3) = Result(10)
        ResultGenArray(358, 4) = Result(12)
        ResultGenArray(358, 5) = Result(13)
        ResultGenArray(358, 6) = Result(14)

        'Step 359
        ResultGenArray(359, 1) = Result(5)
        ' Step 359 is the last row that uses Result(5), and it pairs it with Result(8) to
        ' Result(12).
        ResultGenArray(359, 2) = Result(8)
        ' The second-number runs of the Result(5) group add up as 8 + 5 + 1 = 14. With the sample
        ' values row 359 reads 22, 33, 36, 38, 41, 44.
        ResultGenArray(359, 3) = Result(9)
        ResultGenArray(359, 4) = Result(10)
        ResultGenArray(359, 5) = Result(11)
        ResultGenArray(359, 6) = Result(12)


        'Step 360
        ResultGenArray(360, 1) = Result(6)
        ' Step 360 opens the Result(6) group of 8 rows, which runs through step 367. Steps 360 to
        ' 365 pair Result(6) with Result(7) as the second number.
        ResultGenArray(360, 2) = Result(7)
        ' Rows 360 to 363 take Result(8) third and rows 364 and 365 take Result(9). Rows 360 and
        ' 361 share positions 6, 7, 8, 9 and 12 and differ only in the fifth column, 10 against
        ' 11.
        ResultGenArray(360, 3) = Result(8)
        ResultGenArray(360, 4) = Result(9)
        ResultGenArray(360, 5) = Result(10)
        ResultGenArray(360, 6) = Result(12)

        'Step 361
        ResultGenArray(361, 1) = Result(6)
        ResultGenArray(361, 2) = Result(7)
        ResultGenArray(361, 3) = Result(8)
        ResultGenArray(361, 4) = Result(9)
        ResultGenArray(361, 5) = Result(11)
        ResultGenArray(361, 6) = Result(12)


        'Step 362
        ResultGenArray(362, 1) = Result(6)
        ResultGenArray(362, 2) = Result(7)
        ResultGenArray(362, 3) = Result(8)
        ResultGenArray(362, 4) = Result(9)
        ResultGenArray(362, 5) = Result(13)
        ResultGenArray(362, 6) = Result(14)


        'Step 363
        ResultGenArray(363, 1) = Result(6)
        ResultGenArray(363, 2) = Result(7)
        ResultGenArray(363, 3) = Result(8)
        ResultGenArray(363, 4) = Result(10)
        ResultGenArray(363, 5) = Result(11)
        ResultGenArray(363, 6) = Result(14)

        'Step 364
        ResultGenArray(364, 1) = Result(6)
        ResultGenArray(364, 2) = Result(7)
        ResultGenArray(364, 3) = Result(9)
        ResultGenArray(364, 4) = Result(10)
        ResultGenArray(364, 5) = Result(11)
        ResultGenArray(364, 6) = Result(13)

        'Step 365
        ResultGenArray(365, 1) = Result(6)
        ResultGenArray(365, 2) = Result(7)
        ResultGenArray(365, 3) = Result(9)
        ResultGenArray(365, 4) = Result(12)
        ResultGenArray(365, 5) = Result(13)
        ResultGenArray(365, 6) = Result(14)

        'Step 366
        ResultGenArray(366, 1) = Result(6)
        ' Step 366 is the only row that pairs Result(6) with Result(8) as the second number.
        ResultGenArray(366, 2) = Result(8)
        ' With the sample values row 366, positions 6, 8, 9, 10, 11, 13, reads 26, 33, 36, 38, 41,
        ' 46.
        ResultGenArray(366, 3) = Result(9)
        ResultGenArray(366, 4) = Result(10)
        ResultGenArray(366, 5) = Result(11)
        ResultGenArray(366, 6) = Result(13)

        'Step 367
        ResultGenArray(367, 1) = Result(6)
        ' Step 367 is the last row that uses Result(6), and it pairs it with Result(10) to
        ' Result(14).
        ResultGenArray(367, 2) = Result(10)
        ' The second-number runs of the Result(6) group add up as 6 + 1 + 1 = 8. With the sample
        ' values row 367 reads 26, 38, 41, 44, 46, 49.
        ResultGenArray(367, 3) = Result(11)
        ResultGenArray(367, 4) = Result(12)
        ResultGenArray(367, 5) = Result(13)
        ResultGenArray(367, 6) = Result(14)

        'Step 368
        ResultGenArray(368, 1) = Result(7)
        ' Steps 368 and 369 form the Result(7) group. Both rows take Result(9), Result(10) and
        ' Result(11) as their next three numbers.
        ResultGenArray(368, 2) = Result(9)
        ' Rows 368 and 369 differ only in the fifth column, 12 against 13. With the sample values
        ' row 368 reads 30, 36, 38, 41, 44, 49.
        ResultGenArray(368, 3) = Result(10)
        ResultGenArray(368, 4) = Result(11)
        ResultGenArray(368, 5) = Result(12)
        ResultGenArray(368, 6) = Result(14)

        'Step 369
        ResultGenArray(369, 1) = Result(7)
        ResultGenArray(369, 2) = Result(9)
        ResultGenArray(369, 3) = Result(10)
        ResultGenArray(369, 4) = Result(11)
        ResultGenArray(369, 5) = Result(13)
        ResultGenArray(369, 6) = Result(14)

        'Step 370
        ResultGenArray(370, 1) = Result(8)
        ' Steps 370 and 371 form the Result(8) group. They are the only rows whose smallest
        ' position is above 7.
        ResultGenArray(370, 2) = Result(9)
        ' Rows 370 and 371 differ only in the third column, 10 against 11. With the sample values
        ' row 370 reads 33, 36, 38, 44, 46, 49.
        ResultGenArray(370, 3) = Result(10)
        ResultGenArray(370, 4) = Result(12)
        ResultGenArray(370, 5) = Result(13)
        ResultGenArray(370, 6) = Result(14)

        'Step 371
        ResultGenArray(371, 1) = Result(8)
        ' Row 371 is the highest row written anywhere in the method. This is why the ReDim above
        ' needs tickets + 1 to be at least 371.
        ResultGenArray(371, 2) = Result(9)
        ' With the sample values row 371 reads 33, 36, 41, 44, 46, 49. The first-number groups add
        ' up as 159 + 97 + 57 + 32 + 14 + 8 + 2 + 2 = 371 rows.
        ResultGenArray(371, 3) = Result(11)
        ResultGenArray(371, 4) = Result(12)
        ResultGenArray(371, 5) = Result(13)
        ' Once this assignment runs, all 371 rows are filled. The method returns nothing, so its
        ' result exists only in ResultGenArray.
        ResultGenArray(371, 6) = Result(14)

    End Sub


End Class
