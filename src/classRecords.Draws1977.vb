Partial Public Class classRecords
    ''' <summary>
    ''' Writes a fixed set of 102 draws into inputArray, one row per draw with seven columns each,
    ''' 714 cells in all (102 × 7). Only rows 1 to 102 and columns 1 to 7 are written. Index 0 in
    ''' either dimension, and any cells past those bounds, keep whatever the caller left there,
    ''' because nothing is cleared first.
    ''' </summary>
    Public Sub loadpass1977(ByRef inputArray As System.Array)


        ' Columns 1 to 6 hold the main numbers and column 7 holds the bonus. In every row the six
        ' main numbers are written in strictly ascending order, so no main number repeats within a
        ' draw.
        inputArray(1, 1) = 3
        ' The parameter is passed ByRef, but the method never assigns inputArray itself. It only
        ' sets elements, so the caller's own array object receives every value. Indexing a
        ' System.Array variable with two subscripts relies on late binding. The array must
        ' therefore be two-dimensional, its second dimension must reach at least 7, and its
        ' element type must accept small whole numbers, or the writes fail at runtime while row 1
        ' is being filled.
        inputArray(1, 2) = 4
        inputArray(1, 3) = 11
        inputArray(1, 4) = 15
        inputArray(1, 5) = 18
        ' As a worked total, the six main numbers of row 1 are 3, 4, 11, 15, 18 and 31. They add
        ' up to 82, and their spread is 31 − 3 = 28. Adding the bonus of 25 by reading column 7 as
        ' well would wrongly raise the sum to 107.
        inputArray(1, 6) = 31
        ' The bonus sits outside that ordering. Here it is 25 after a last main number of 31, so
        ' column 7 is never assumed to be the row's largest value. Code that sorts or scans main
        ' numbers must stop at column 6 to keep the bonus apart.
        inputArray(1, 7) = 25


        ' Rows run consecutively with no gaps, so a loop from 1 to 102 finds a complete draw in
        ' every row.
        inputArray(2, 1) = 11
        inputArray(2, 2) = 18
        inputArray(2, 3) = 20
        inputArray(2, 4) = 21
        inputArray(2, 5) = 23
        inputArray(2, 6) = 29
        ' The bonus here is 5, below every main number in the row, whose smallest is 11. Row 1's
        ' bonus fell between its main values instead. Code that places the bonus by comparing it
        ' with the main numbers must handle both cases.
        inputArray(2, 7) = 5

        inputArray(3, 1) = 2
        inputArray(3, 2) = 13
        inputArray(3, 3) = 19
        inputArray(3, 4) = 23
        inputArray(3, 5) = 26
        inputArray(3, 6) = 34
        ' Row 3 repeats row 1's bonus of 25, so bonus values recur across rows and cannot act as a
        ' key that identifies a draw.
        inputArray(3, 7) = 25


        ' Every value written lies between 1 and 36, and this row already reaches both 35 and 36.
        ' A per-number tally indexed by value therefore needs an upper bound of 36, with slot 0
        ' never counted.
        inputArray(4, 1) = 15
        inputArray(4, 2) = 20
        inputArray(4, 3) = 33
        inputArray(4, 4) = 34
        inputArray(4, 5) = 35
        ' Columns 3 to 6 of row 4 hold the run 33, 34, 35, 36. A check that compares column c with
        ' column c + 1 finds three consecutive pairs here. The main numbers of this row sum to
        ' 173, against 82 for row 1.
        inputArray(4, 6) = 36
        inputArray(4, 7) = 10


        ' Rows 4 and 5 both carry 10 as the bonus, so adjacent draws can share a bonus value.
        inputArray(5, 1) = 5
        inputArray(5, 2) = 6
        inputArray(5, 3) = 12
        inputArray(5, 4) = 18
        inputArray(5, 5) = 26
        inputArray(5, 6) = 32
        inputArray(5, 7) = 10

        inputArray(6, 1) = 21
        inputArray(6, 2) = 22
        inputArray(6, 3) = 23
        inputArray(6, 4) = 25
        inputArray(6, 5) = 30
        inputArray(6, 6) = 35
        ' Row 6 starts at 21 and opens with the run 21, 22, 23, while its bonus is 1. A minimum
        ' read from column 1 gives 21, but a scan over all seven columns gives 1, so the two
        ' approaches disagree for this row.
        inputArray(6, 7) = 1


        inputArray(7, 1) = 4
        inputArray(7, 2) = 9
        inputArray(7, 3) = 16
        inputArray(7, 4) = 23
        inputArray(7, 5) = 27
        inputArray(7, 6) = 30
        ' Here the bonus is 36, the top of the range, after a last main number of 30. The bonus
        ' can therefore lie below all main numbers, as in row 6, or above all of them, as here.
        inputArray(7, 7) = 36


        inputArray(8, 1) = 7
        inputArray(8, 2) = 9
        inputArray(8, 3) = 14
        inputArray(8, 4) = 22
        inputArray(8, 5) = 24
        inputArray(8, 6) = 29
        inputArray(8, 7) = 28

        inputArray(9, 1) = 8
        inputArray(9, 2) = 13
        inputArray(9, 3) = 21
        inputArray(9, 4) = 24
        inputArray(9, 5) = 32
        inputArray(9, 6) = 33
        inputArray(9, 7) = 12

        inputArray(10, 1) = 7
        inputArray(10, 2) = 11
        inputArray(10, 3) = 12
        inputArray(10, 4) = 17
        inputArray(10, 5) = 29
        inputArray(10, 6) = 31
        ' Rows 8 and 10 share the main numbers 7 and 29 and also the bonus 28. Comparing these two
        ' rows over columns 1 to 6 gives an overlap of 2, and including column 7 would raise it to
        ' 3.
        inputArray(10, 7) = 28

        inputArray(11, 1) = 6
        inputArray(11, 2) = 8
        inputArray(11, 3) = 14
        inputArray(11, 4) = 24
        inputArray(11, 5) = 30
        inputArray(11, 6) = 36
        inputArray(11, 7) = 21

        inputArray(12, 1) = 3
        inputArray(12, 2) = 7
        inputArray(12, 3) = 10
        inputArray(12, 4) = 25
        inputArray(12, 5) = 26
        inputArray(12, 6) = 35
        inputArray(12, 7) = 19

        inputArray(13, 1) = 4
        inputArray(13, 2) = 6
        inputArray(13, 3) = 9
        inputArray(13, 4) = 10
        inputArray(13, 5) = 15
        inputArray(13, 6) = 30
        ' Row 13 has the adjacent pair 9 and 10 in columns 3 and 4. Its bonus of 35 sits five
        ' above its last main number, 30.
        inputArray(13, 7) = 35

        inputArray(14, 1) = 11
        inputArray(14, 2) = 14
        inputArray(14, 3) = 16
        inputArray(14, 4) = 17
        inputArray(14, 5) = 23
        inputArray(14, 6) = 24
        ' Row 14's bonus of 36 matches row 7's, while its main numbers stop at 24, so a high bonus
        ' says nothing about the row's main values.
        inputArray(14, 7) = 36

        inputArray(15, 1) = 5
        inputArray(15, 2) = 8
        inputArray(15, 3) = 14
        inputArray(15, 4) = 19
        inputArray(15, 5) = 33
        inputArray(15, 6) = 35
        inputArray(15, 7) = 21

        inputArray(16, 1) = 11
        inputArray(16, 2) = 13
        inputArray(16, 3) = 14
        inputArray(16, 4) = 16
        inputArray(16, 5) = 29
        inputArray(16, 6) = 36
        inputArray(16, 7) = 18

        inputArray(17, 1) = 2
        inputArray(17, 2) = 4
        inputArray(17, 3) = 9
        inputArray(17, 4) = 21
        inputArray(17, 5) = 24
        inputArray(17, 6) = 26
        inputArray(17, 7) = 27

        ' A row can start at 1, the bottom of the range, so a tally that skips index 1 would miss
        ' these draws.
        inputArray(18, 1) = 1
        inputArray(18, 2) = 15
        inputArray(18, 3) = 20
        inputArray(18, 4) = 21
        inputArray(18, 5) = 24
        inputArray(18, 6) = 27
        inputArray(18, 7) = 30

        inputArray(19, 1) = 17
        inputArray(19, 2) = 20
        inputArray(19, 3) = 22
        inputArray(19, 4) = 23
        inputArray(19, 5) = 33
        inputArray(19, 6) = 36
        inputArray(19, 7) = 4

        inputArray(20, 1) = 9
        inputArray(20, 2) = 17
        inputArray(20, 3) = 18
        inputArray(20, 4) = 20
        inputArray(20, 5) = 26
        inputArray(20, 6) = 30
        inputArray(20, 7) = 23
        
        inputArray(21, 1) = 6
        inputArray(21, 2) = 8
        inputArray(21, 3) = 12
        inputArray(21, 4) = 16
        inputArray(21, 5) = 19
        inputArray(21, 6) = 25
        inputArray(21, 7) = 29

        inputArray(22, 1) = 1
        inputArray(22, 2) = 4
        inputArray(22, 3) = 5
        inputArray(22, 4) = 13
        inputArray(22, 5) = 20
        inputArray(22, 6) = 32
        inputArray(22, 7) = 14

        inputArray(23, 1) = 6
        inputArray(23, 2) = 13
        inputArray(23, 3) = 16
        inputArray(23, 4) = 17
        inputArray(23, 5) = 24
        inputArray(23, 6) = 31
        inputArray(23, 7) = 10


        inputArray(24, 1) = 4
        inputArray(24, 2) = 8
        inputArray(24, 3) = 9
        inputArray(24, 4) = 16
        inputArray(24, 5) = 22
        inputArray(24, 6) = 25
        ' The bonus 6 falls between the main numbers 4 and 8. Merging it into columns 1 to 6 and
        ' sorting would shift 8, 9, 16, 22 and 25 one place right and push 25 into column 7. Any
        ' ordering step must therefore leave column 7 alone.
        inputArray(24, 7) = 6

        inputArray(25, 1) = 1
        inputArray(25, 2) = 12
        ' Between 12 in column 2 and 29 in column 3 there is a gap of 17, and row 57 has a gap of
        ' 18, from 7 to 25. Differences between adjacent main columns can therefore be far above
        ' one.
        inputArray(25, 3) = 29
        inputArray(25, 4) = 32
        inputArray(25, 5) = 33
        inputArray(25, 6) = 34
        inputArray(25, 7) = 10

        inputArray(26, 1) = 6
        inputArray(26, 2) = 13
        inputArray(26, 3) = 14
        inputArray(26, 4) = 18
        inputArray(26, 5) = 21
        inputArray(26, 6) = 24
        inputArray(26, 7) = 9

        inputArray(27, 1) = 6
        inputArray(27, 2) = 9
        inputArray(27, 3) = 14
        inputArray(27, 4) = 19
        inputArray(27, 5) = 23
        inputArray(27, 6) = 34
        inputArray(27, 7) = 35


        inputArray(28, 1) = 5
        inputArray(28, 2) = 9
        inputArray(28, 3) = 12
        inputArray(28, 4) = 13
        inputArray(28, 5) = 26
        inputArray(28, 6) = 27
        inputArray(28, 7) = 18

        inputArray(29, 1) = 11
        inputArray(29, 2) = 20
        inputArray(29, 3) = 23
        inputArray(29, 4) = 28
        inputArray(29, 5) = 32
        inputArray(29, 6) = 36
        inputArray(29, 7) = 16

        inputArray(30, 1) = 14
        inputArray(30, 2) = 16
        inputArray(30, 3) = 20
        inputArray(30, 4) = 22
        inputArray(30, 5) = 30
        inputArray(30, 6) = 35
        inputArray(30, 7) = 19

        inputArray(31, 1) = 10
        inputArray(31, 2) = 11
        inputArray(31, 3) = 15
        inputArray(31, 4) = 22
        inputArray(31, 5) = 24
        inputArray(31, 6) = 25
        ' Row 31's bonus of 2 reappears as the first main number of row 32. One value can move
        ' between the bonus column and a main column from one row to the next.
        inputArray(31, 7) = 2

        inputArray(32, 1) = 2
        inputArray(32, 2) = 10
        inputArray(32, 3) = 15
        inputArray(32, 4) = 18
        inputArray(32, 5) = 20
        inputArray(32, 6) = 32
        inputArray(32, 7) = 31

        inputArray(33, 1) = 7
        inputArray(33, 2) = 8
        inputArray(33, 3) = 10
        inputArray(33, 4) = 24
        inputArray(33, 5) = 30
        inputArray(33, 6) = 35
        inputArray(33, 7) = 17

        inputArray(34, 1) = 12
        inputArray(34, 2) = 15
        inputArray(34, 3) = 19
        inputArray(34, 4) = 21
        inputArray(34, 5) = 22
        inputArray(34, 6) = 28
        inputArray(34, 7) = 26

        inputArray(35, 1) = 5
        inputArray(35, 2) = 19
        inputArray(35, 3) = 22
        inputArray(35, 4) = 23
        inputArray(35, 5) = 30
        inputArray(35, 6) = 36
        inputArray(35, 7) = 21

        inputArray(36, 1) = 8
        inputArray(36, 2) = 10
        inputArray(36, 3) = 15
        inputArray(36, 4) = 16
        inputArray(36, 5) = 24
        inputArray(36, 6) = 25
        inputArray(36, 7) = 30

        inputArray(37, 1) = 5
        inputArray(37, 2) = 18
        inputArray(37, 3) = 19
        inputArray(37, 4) = 21
        inputArray(37, 5) = 31
        inputArray(37, 6) = 33
        inputArray(37, 7) = 20

        inputArray(38, 1) = 9
        inputArray(38, 2) = 16
        inputArray(38, 3) = 24
        inputArray(38, 4) = 31
        inputArray(38, 5) = 32
        inputArray(38, 6) = 33
        inputArray(38, 7) = 29

        inputArray(39, 1) = 1
        inputArray(39, 2) = 8
        inputArray(39, 3) = 10
        inputArray(39, 4) = 11
        inputArray(39, 5) = 28
        inputArray(39, 6) = 33
        inputArray(39, 7) = 31

        inputArray(40, 1) = 4
        inputArray(40, 2) = 5
        inputArray(40, 3) = 14
        inputArray(40, 4) = 23
        inputArray(40, 5) = 26
        inputArray(40, 6) = 31
        inputArray(40, 7) = 13

        inputArray(41, 1) = 1
        inputArray(41, 2) = 8
        ' Row 41 holds both 1 and 36 among its main numbers, giving the widest spread this range
        ' allows: 36 − 1 = 35. Its last four values, 33 to 36, repeat the run in row 4.
        inputArray(41, 3) = 33
        inputArray(41, 4) = 34
        inputArray(41, 5) = 35
        inputArray(41, 6) = 36
        inputArray(41, 7) = 29

        inputArray(42, 1) = 4
        inputArray(42, 2) = 6
        inputArray(42, 3) = 11
        inputArray(42, 4) = 12
        inputArray(42, 5) = 21
        inputArray(42, 6) = 34
        inputArray(42, 7) = 31
        
        inputArray(43, 1) = 2
        inputArray(43, 2) = 6
        inputArray(43, 3) = 7
        inputArray(43, 4) = 21
        inputArray(43, 5) = 23
        inputArray(43, 6) = 25
        inputArray(43, 7) = 35

        inputArray(44, 1) = 2
        inputArray(44, 2) = 10
        inputArray(44, 3) = 19
        inputArray(44, 4) = 24
        inputArray(44, 5) = 30
        inputArray(44, 6) = 36
        inputArray(44, 7) = 5

        inputArray(45, 1) = 5
        inputArray(45, 2) = 11
        inputArray(45, 3) = 17
        inputArray(45, 4) = 19
        inputArray(45, 5) = 35
        inputArray(45, 6) = 36
        inputArray(45, 7) = 22
        
        inputArray(46, 1) = 6
        inputArray(46, 2) = 7
        inputArray(46, 3) = 13
        inputArray(46, 4) = 18
        inputArray(46, 5) = 25
        inputArray(46, 6) = 36
        inputArray(46, 7) = 20

        inputArray(47, 1) = 3
        inputArray(47, 2) = 5
        inputArray(47, 3) = 16
        inputArray(47, 4) = 22
        inputArray(47, 5) = 30
        inputArray(47, 6) = 36
        inputArray(47, 7) = 35
        
        inputArray(48, 1) = 4
        inputArray(48, 2) = 11
        inputArray(48, 3) = 12
        inputArray(48, 4) = 24
        inputArray(48, 5) = 28
        inputArray(48, 6) = 36
        inputArray(48, 7) = 31

        inputArray(49, 1) = 9
        inputArray(49, 2) = 18
        inputArray(49, 3) = 22
        inputArray(49, 4) = 23
        inputArray(49, 5) = 29
        inputArray(49, 6) = 31
        inputArray(49, 7) = 8

        inputArray(50, 1) = 1
        inputArray(50, 2) = 13
        inputArray(50, 3) = 17
        inputArray(50, 4) = 22
        inputArray(50, 5) = 26
        inputArray(50, 6) = 33
        inputArray(50, 7) = 20

        ' Writes happen row by row with no error handling. If the caller's first dimension stops
        ' at 50, rows 1 to 50 are filled and this write to row 51 throws, leaving the array partly
        ' loaded.
        inputArray(51, 1) = 11
        inputArray(51, 2) = 13
        inputArray(51, 3) = 19
        inputArray(51, 4) = 32
        inputArray(51, 5) = 35
        inputArray(51, 6) = 36
        inputArray(51, 7) = 17

        inputArray(52, 1) = 1
        inputArray(52, 2) = 3
        inputArray(52, 3) = 10
        inputArray(52, 4) = 15
        inputArray(52, 5) = 18
        inputArray(52, 6) = 30
        inputArray(52, 7) = 21

        inputArray(53, 1) = 4
        inputArray(53, 2) = 10
        inputArray(53, 3) = 20
        inputArray(53, 4) = 24
        inputArray(53, 5) = 27
        inputArray(53, 6) = 28
        inputArray(53, 7) = 18

        inputArray(54, 1) = 6
        inputArray(54, 2) = 18
        inputArray(54, 3) = 19
        inputArray(54, 4) = 24
        inputArray(54, 5) = 35
        inputArray(54, 6) = 36
        inputArray(54, 7) = 12

        inputArray(55, 1) = 13
        inputArray(55, 2) = 18
        inputArray(55, 3) = 22
        inputArray(55, 4) = 27
        inputArray(55, 5) = 29
        inputArray(55, 6) = 34
        inputArray(55, 7) = 6

        inputArray(56, 1) = 2
        inputArray(56, 2) = 8
        inputArray(56, 3) = 17
        inputArray(56, 4) = 19
        inputArray(56, 5) = 21
        inputArray(56, 6) = 34
        inputArray(56, 7) = 14

        inputArray(57, 1) = 3
        inputArray(57, 2) = 6
        inputArray(57, 3) = 7
        inputArray(57, 4) = 25
        inputArray(57, 5) = 30
        inputArray(57, 6) = 33
        inputArray(57, 7) = 20

        inputArray(58, 1) = 6
        inputArray(58, 2) = 14
        inputArray(58, 3) = 15
        inputArray(58, 4) = 23
        inputArray(58, 5) = 24
        inputArray(58, 6) = 31
        inputArray(58, 7) = 33

        inputArray(59, 1) = 1
        inputArray(59, 2) = 6
        inputArray(59, 3) = 7
        inputArray(59, 4) = 17
        inputArray(59, 5) = 19
        inputArray(59, 6) = 24
        inputArray(59, 7) = 15

        inputArray(60, 1) = 7
        inputArray(60, 2) = 9
        inputArray(60, 3) = 17
        inputArray(60, 4) = 25
        inputArray(60, 5) = 27
        inputArray(60, 6) = 32
        inputArray(60, 7) = 10

        inputArray(61, 1) = 13
        inputArray(61, 2) = 16
        inputArray(61, 3) = 23
        inputArray(61, 4) = 28
        inputArray(61, 5) = 34
        inputArray(61, 6) = 36
        inputArray(61, 7) = 6

        inputArray(62, 1) = 5
        inputArray(62, 2) = 14
        inputArray(62, 3) = 16
        inputArray(62, 4) = 20
        inputArray(62, 5) = 22
        inputArray(62, 6) = 24
        inputArray(62, 7) = 12

        inputArray(63, 1) = 9
        inputArray(63, 2) = 18
        inputArray(63, 3) = 19
        inputArray(63, 4) = 20
        inputArray(63, 5) = 26
        inputArray(63, 6) = 28
        inputArray(63, 7) = 36

        inputArray(64, 1) = 2
        inputArray(64, 2) = 6
        inputArray(64, 3) = 14
        inputArray(64, 4) = 29
        inputArray(64, 5) = 34
        inputArray(64, 6) = 36
        inputArray(64, 7) = 21

        inputArray(65, 1) = 7
        inputArray(65, 2) = 8
        inputArray(65, 3) = 9
        ' Row 65 begins with the run 7, 8, 9, 10, whereas row 4's run of four ends its row. The
        ' bonus of 1 here is again below every main value.
        inputArray(65, 4) = 10
        inputArray(65, 5) = 12
        inputArray(65, 6) = 25
        inputArray(65, 7) = 1

        inputArray(66, 1) = 2
        inputArray(66, 2) = 18
        inputArray(66, 3) = 22
        inputArray(66, 4) = 30
        inputArray(66, 5) = 35
        inputArray(66, 6) = 36
        inputArray(66, 7) = 28

        inputArray(67, 1) = 6
        inputArray(67, 2) = 12
        inputArray(67, 3) = 17
        inputArray(67, 4) = 24
        inputArray(67, 5) = 29
        inputArray(67, 6) = 36
        inputArray(67, 7) = 32

        inputArray(68, 1) = 2
        inputArray(68, 2) = 13
        inputArray(68, 3) = 16
        inputArray(68, 4) = 23
        inputArray(68, 5) = 30
        inputArray(68, 6) = 34
        inputArray(68, 7) = 8

        inputArray(69, 1) = 1
        inputArray(69, 2) = 5
        inputArray(69, 3) = 6
        inputArray(69, 4) = 9
        inputArray(69, 5) = 28
        inputArray(69, 6) = 32
        inputArray(69, 7) = 21

        ' Rows 69 and 70 share the main numbers 1, 5 and 9, so an overlap count over columns 1 to
        ' 6 gives 3 for this pair. Row 70's main numbers sum to 1 + 4 + 5 + 9 + 12 + 24 = 55.
        inputArray(70, 1) = 1
        inputArray(70, 2) = 4
        inputArray(70, 3) = 5
        inputArray(70, 4) = 9
        inputArray(70, 5) = 12
        inputArray(70, 6) = 24
        inputArray(70, 7) = 10

        inputArray(71, 1) = 8
        inputArray(71, 2) = 15
        inputArray(71, 3) = 25
        inputArray(71, 4) = 29
        inputArray(71, 5) = 30
        inputArray(71, 6) = 36
        inputArray(71, 7) = 13

        ' Row 72 sums to 2 + 5 + 7 + 10 + 12 + 20 = 56 and ends at 20. Next to row 4's 173, this
        ' shows how far per-row totals range across the table.
        inputArray(72, 1) = 2
        inputArray(72, 2) = 5
        inputArray(72, 3) = 7
        inputArray(72, 4) = 10
        inputArray(72, 5) = 12
        inputArray(72, 6) = 20
        inputArray(72, 7) = 8

        inputArray(73, 1) = 7
        inputArray(73, 2) = 11
        inputArray(73, 3) = 13
        inputArray(73, 4) = 23
        inputArray(73, 5) = 24
        inputArray(73, 6) = 32
        inputArray(73, 7) = 28

        inputArray(74, 1) = 7
        inputArray(74, 2) = 11
        inputArray(74, 3) = 12
        inputArray(74, 4) = 20
        inputArray(74, 5) = 29
        inputArray(74, 6) = 30
        ' Row 74's bonus of 32 equals row 73's last main number. The two rows also share 7 and 11
        ' among their main numbers.
        inputArray(74, 7) = 32

        inputArray(75, 1) = 1
        inputArray(75, 2) = 4
        inputArray(75, 3) = 7
        inputArray(75, 4) = 16
        inputArray(75, 5) = 31
        inputArray(75, 6) = 34
        inputArray(75, 7) = 23

        inputArray(76, 1) = 7
        inputArray(76, 2) = 11
        inputArray(76, 3) = 17
        inputArray(76, 4) = 19
        inputArray(76, 5) = 24
        inputArray(76, 6) = 27
        inputArray(76, 7) = 18

        inputArray(77, 1) = 4
        inputArray(77, 2) = 6
        inputArray(77, 3) = 19
        inputArray(77, 4) = 21
        inputArray(77, 5) = 22
        inputArray(77, 6) = 35
        inputArray(77, 7) = 24

        inputArray(78, 1) = 5
        inputArray(78, 2) = 9
        inputArray(78, 3) = 13
        inputArray(78, 4) = 18
        inputArray(78, 5) = 24
        inputArray(78, 6) = 34
        inputArray(78, 7) = 25

        inputArray(79, 1) = 6
        inputArray(79, 2) = 7
        inputArray(79, 3) = 10
        inputArray(79, 4) = 15
        inputArray(79, 5) = 33
        inputArray(79, 6) = 34
        inputArray(79, 7) = 13

        inputArray(80, 1) = 1
        inputArray(80, 2) = 6
        inputArray(80, 3) = 12
        inputArray(80, 4) = 13
        inputArray(80, 5) = 22
        inputArray(80, 6) = 32
        inputArray(80, 7) = 28

        inputArray(81, 1) = 7
        inputArray(81, 2) = 8
        inputArray(81, 3) = 15
        inputArray(81, 4) = 21
        inputArray(81, 5) = 25
        inputArray(81, 6) = 29
        inputArray(81, 7) = 23

        ' Rows 81 and 82 share four main numbers: 7, 8, 21 and 29. A repeat-from-previous-draw
        ' count over columns 1 to 6 gives 4 here.
        inputArray(82, 1) = 7
        inputArray(82, 2) = 8
        inputArray(82, 3) = 19
        inputArray(82, 4) = 21
        inputArray(82, 5) = 29
        inputArray(82, 6) = 36
        inputArray(82, 7) = 35

        inputArray(83, 1) = 4
        inputArray(83, 2) = 7
        inputArray(83, 3) = 8
        inputArray(83, 4) = 23
        inputArray(83, 5) = 24
        inputArray(83, 6) = 30
        inputArray(83, 7) = 3

        inputArray(84, 1) = 11
        inputArray(84, 2) = 12
        inputArray(84, 3) = 16
        inputArray(84, 4) = 20
        inputArray(84, 5) = 26
        inputArray(84, 6) = 34
        inputArray(84, 7) = 8

        inputArray(85, 1) = 5
        inputArray(85, 2) = 10
        inputArray(85, 3) = 17
        inputArray(85, 4) = 20
        inputArray(85, 5) = 26
        inputArray(85, 6) = 30
        inputArray(85, 7) = 18

        inputArray(86, 1) = 8
        inputArray(86, 2) = 14
        inputArray(86, 3) = 16
        inputArray(86, 4) = 18
        inputArray(86, 5) = 22
        inputArray(86, 6) = 28
        inputArray(86, 7) = 30

        ' Row 87's smallest main number is 19 and its main values sum to 157. Like row 6, which
        ' starts at 21, it leaves the low end of the range out entirely.
        inputArray(87, 1) = 19
        inputArray(87, 2) = 21
        inputArray(87, 3) = 22
        inputArray(87, 4) = 30
        inputArray(87, 5) = 32
        inputArray(87, 6) = 33
        inputArray(87, 7) = 35

        inputArray(88, 1) = 11
        inputArray(88, 2) = 13
        inputArray(88, 3) = 21
        inputArray(88, 4) = 22
        inputArray(88, 5) = 35
        inputArray(88, 6) = 36
        inputArray(88, 7) = 28

        ' Rows 86 and 89 open with the same three main numbers, 8, 14 and 16. Matching on leading
        ' columns alone does not tell rows apart.
        inputArray(89, 1) = 8
        inputArray(89, 2) = 14
        inputArray(89, 3) = 16
        inputArray(89, 4) = 25
        inputArray(89, 5) = 26
        inputArray(89, 6) = 29
        inputArray(89, 7) = 31

        inputArray(90, 1) = 4
        inputArray(90, 2) = 18
        inputArray(90, 3) = 23
        inputArray(90, 4) = 25
        inputArray(90, 5) = 27
        inputArray(90, 6) = 30
        inputArray(90, 7) = 16

        inputArray(91, 1) = 3
        inputArray(91, 2) = 8
        inputArray(91, 3) = 16
        inputArray(91, 4) = 18
        inputArray(91, 5) = 24
        inputArray(91, 6) = 26
        inputArray(91, 7) = 35

        inputArray(92, 1) = 7
        inputArray(92, 2) = 11
        inputArray(92, 3) = 14
        inputArray(92, 4) = 18
        inputArray(92, 5) = 28
        inputArray(92, 6) = 29
        inputArray(92, 7) = 16

        inputArray(93, 1) = 4
        inputArray(93, 2) = 8
        inputArray(93, 3) = 11
        inputArray(93, 4) = 13
        inputArray(93, 5) = 21
        inputArray(93, 6) = 33
        inputArray(93, 7) = 30

        ' Row 94 again spans from 1 to 36, the same spread of 35 as row 41.
        inputArray(94, 1) = 1
        inputArray(94, 2) = 10
        inputArray(94, 3) = 12
        inputArray(94, 4) = 24
        inputArray(94, 5) = 31
        inputArray(94, 6) = 36
        inputArray(94, 7) = 18

        inputArray(95, 1) = 9
        inputArray(95, 2) = 12
        inputArray(95, 3) = 16
        inputArray(95, 4) = 20
        inputArray(95, 5) = 30
        inputArray(95, 6) = 34
        inputArray(95, 7) = 10

        inputArray(96, 1) = 11
        inputArray(96, 2) = 12
        inputArray(96, 3) = 20
        inputArray(96, 4) = 28
        inputArray(96, 5) = 30
        inputArray(96, 6) = 36
        inputArray(96, 7) = 35

        inputArray(97, 1) = 12
        inputArray(97, 2) = 15
        inputArray(97, 3) = 17
        inputArray(97, 4) = 21
        inputArray(97, 5) = 24
        inputArray(97, 6) = 36
        inputArray(97, 7) = 23

        inputArray(98, 1) = 5
        inputArray(98, 2) = 10
        inputArray(98, 3) = 16
        inputArray(98, 4) = 18
        inputArray(98, 5) = 24
        inputArray(98, 6) = 34
        inputArray(98, 7) = 4

        inputArray(99, 1) = 3
        inputArray(99, 2) = 4
        inputArray(99, 3) = 18
        inputArray(99, 4) = 19
        inputArray(99, 5) = 22
        inputArray(99, 6) = 28
        inputArray(99, 7) = 11

        inputArray(100, 1) = 6
        inputArray(100, 2) = 7
        inputArray(100, 3) = 9
        inputArray(100, 4) = 16
        inputArray(100, 5) = 24
        inputArray(100, 6) = 35
        inputArray(100, 7) = 15

        ' The bonus 21 written below also appears as the bonus in rows 11, 15, 35, 52, 64 and 69,
        ' so a per-value bonus tally reaches at least 7 for it.
        inputArray(101, 1) = 1
        inputArray(101, 2) = 13
        inputArray(101, 3) = 14
        inputArray(101, 4) = 16
        inputArray(101, 5) = 24
        inputArray(101, 6) = 26
        inputArray(101, 7) = 21

        ' Row 102 is the last one written, and it sets the minimum upper bound for the first
        ' dimension. Adding a draw means raising that bound in the caller's array before this
        ' method runs.
        inputArray(102, 1) = 6
        inputArray(102, 2) = 8
        inputArray(102, 3) = 13
        inputArray(102, 4) = 15
        inputArray(102, 5) = 21
        inputArray(102, 6) = 25
        ' The bonus 11 falls between the main numbers 8 and 13. After this write the method
        ' returns without reporting how many rows it filled. A caller looping over draws must use
        ' 102 itself, since the array's bound matches only when it is exactly 102.
        inputArray(102, 7) = 11


    End Sub

End Class
