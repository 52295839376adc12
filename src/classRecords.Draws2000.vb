Partial Public Class classRecords
    ''' <summary>
    ''' Copies a fixed table of 112 draws into the caller's array, seven numbers per draw. Row 1 to
    ''' 112 is the draw and column 1 to 7 is the position within it. The caller must pass a
    ''' two-dimensional array whose upper bounds are at least 112 and 7, and whose element type can
    ''' hold whole numbers. Row 0 and column 0 are never written, so they keep whatever the caller
    ''' put there. For example, Dim draws(112, 7) has 113 x 8 = 904 cells, of which 112 x 7 = 784
    ''' are filled and 120 in row 0 and column 0 are left alone. Rows past 112 and columns past 7 in
    ''' a larger array are also left as they were.
    ''' </summary>
    Public Sub loadpass2000(ByRef inputArray As Array)
        ' Numbers within a row are stored in the order listed, not sorted. Row 1 goes 24, 39, 21,
        ' so code that reads the table must not assume ascending order across the seven columns.
        inputArray(1, 1) = 24
        ' Because the parameter is declared as the general Array type, the two subscripts are
        ' matched to the actual array only at run time. A one-dimensional or three-dimensional
        ' array is accepted by the call but throws on the very first assignment above, before any
        ' cell is filled. Only a rank-2 array gets past row 1.
        inputArray(1, 2) = 39
        inputArray(1, 3) = 21
        inputArray(1, 4) = 27
        inputArray(1, 5) = 35
        inputArray(1, 6) = 6
        ' Column 7 is the last position in each draw. An array declared with a second upper bound
        ' of 6 fails here on the very first row, after the first six cells have been written.
        inputArray(1, 7) = 44

        ' Rows are written strictly in ascending order, each one complete before the next begins.
        ' If an assignment throws partway through, every row below the failing one is fully
        ' written and every later row is untouched. A caller catching the exception can therefore
        ' tell how far the fill got by which rows changed.
        inputArray(2, 1) = 31
        inputArray(2, 2) = 36
        inputArray(2, 3) = 25
        inputArray(2, 4) = 21
        inputArray(2, 5) = 23
        inputArray(2, 6) = 8
        ' The parameter is ByRef, but the method only writes elements and never assigns a new
        ' array to it. After the call, the caller's variable still refers to the same array object
        ' it passed in, now holding these values.
        inputArray(2, 7) = 11

        inputArray(3, 1) = 25
        inputArray(3, 2) = 19
        inputArray(3, 3) = 5
        inputArray(3, 4) = 44
        inputArray(3, 5) = 1
        inputArray(3, 6) = 18
        inputArray(3, 7) = 14

        ' Subscripts here are absolute indices, not offsets from the lower bound. An array from
        ' Array.CreateInstance(GetType(Integer), {112, 7}, {1, 1}) has indices 1 to 112 and 1 to
        ' 7, exactly the cells filled, with no unused row 0 or column 0. A lower bound of 2 in
        ' either dimension fails on row 1.
        inputArray(4, 1) = 47
        inputArray(4, 2) = 25
        inputArray(4, 3) = 39
        inputArray(4, 4) = 10
        inputArray(4, 5) = 27
        inputArray(4, 6) = 28
        inputArray(4, 7) = 13

        inputArray(5, 1) = 37
        inputArray(5, 2) = 32
        inputArray(5, 3) = 38
        inputArray(5, 4) = 8
        inputArray(5, 5) = 30
        inputArray(5, 6) = 36
        inputArray(5, 7) = 10

        ' Rank-2 arrays are laid out row by row in memory. For Dim draws(112, 7), each row spans 8
        ' slots, so cell (d, p) sits at linear offset d * 8 + p. Cell (6, 1) is at offset 49. This
        ' matters when flattening the table with a block copy.
        inputArray(6, 1) = 45
        inputArray(6, 2) = 25
        inputArray(6, 3) = 27
        inputArray(6, 4) = 36
        inputArray(6, 5) = 13
        inputArray(6, 6) = 40
        inputArray(6, 7) = 12

        inputArray(7, 1) = 31
        inputArray(7, 2) = 5
        inputArray(7, 3) = 39
        inputArray(7, 4) = 10
        inputArray(7, 5) = 12
        inputArray(7, 6) = 3
        inputArray(7, 7) = 40

        inputArray(8, 1) = 33
        inputArray(8, 2) = 38
        inputArray(8, 3) = 28
        inputArray(8, 4) = 46
        inputArray(8, 5) = 17
        inputArray(8, 6) = 10
        inputArray(8, 7) = 41

        inputArray(9, 1) = 44
        inputArray(9, 2) = 25
        inputArray(9, 3) = 14
        inputArray(9, 4) = 29
        inputArray(9, 5) = 38
        inputArray(9, 6) = 4
        inputArray(9, 7) = 23

        inputArray(10, 1) = 13
        inputArray(10, 2) = 7
        inputArray(10, 3) = 42
        inputArray(10, 4) = 23
        inputArray(10, 5) = 1
        inputArray(10, 6) = 17
        inputArray(10, 7) = 37

        ' The smallest and largest numbers of a draw can sit in any column, so finding them needs
        ' a scan of all seven cells. In row 11 the smallest, 2, is in column 4 and the largest,
        ' 32, is in column 5.
        inputArray(11, 1) = 21
        inputArray(11, 2) = 23
        inputArray(11, 3) = 28
        inputArray(11, 4) = 2
        inputArray(11, 5) = 32
        inputArray(11, 6) = 20
        inputArray(11, 7) = 4

        inputArray(12, 1) = 29
        inputArray(12, 2) = 44
        inputArray(12, 3) = 47
        inputArray(12, 4) = 32
        inputArray(12, 5) = 2
        inputArray(12, 6) = 42
        inputArray(12, 7) = 40

        inputArray(13, 1) = 14
        inputArray(13, 2) = 36
        inputArray(13, 3) = 45
        inputArray(13, 4) = 17
        inputArray(13, 5) = 4
        inputArray(13, 6) = 21
        inputArray(13, 7) = 10

        inputArray(14, 1) = 13
        inputArray(14, 2) = 1
        inputArray(14, 3) = 8
        inputArray(14, 4) = 33
        ' A tally array indexed directly by number needs an upper bound of at least 47, because
        ' this cell stores 47. With a bound of 46, a counter reading row 14 would throw on column
        ' 5.
        inputArray(14, 5) = 47
        inputArray(14, 6) = 18
        inputArray(14, 7) = 35

        inputArray(15, 1) = 27
        inputArray(15, 2) = 47
        inputArray(15, 3) = 10
        inputArray(15, 4) = 26
        inputArray(15, 5) = 18
        inputArray(15, 6) = 39
        inputArray(15, 7) = 23

        inputArray(16, 1) = 33
        inputArray(16, 2) = 43
        inputArray(16, 3) = 22
        inputArray(16, 4) = 5
        inputArray(16, 5) = 47
        inputArray(16, 6) = 25
        inputArray(16, 7) = 10

        ' A rank-2 array offers no slice of one row. To treat draw 17 as a unit, read
        ' inputArray(17, 1) through inputArray(17, 7) as seven separate cells, or copy them into a
        ' one-dimensional array of length 7.
        inputArray(17, 1) = 40
        inputArray(17, 2) = 1
        inputArray(17, 3) = 15
        inputArray(17, 4) = 3
        inputArray(17, 5) = 23
        inputArray(17, 6) = 11
        inputArray(17, 7) = 22

        inputArray(18, 1) = 11
        inputArray(18, 2) = 12
        inputArray(18, 3) = 35
        inputArray(18, 4) = 13
        inputArray(18, 5) = 44
        inputArray(18, 6) = 14
        inputArray(18, 7) = 19

        inputArray(19, 1) = 39
        inputArray(19, 2) = 15
        inputArray(19, 3) = 18
        inputArray(19, 4) = 38
        inputArray(19, 5) = 2
        inputArray(19, 6) = 34
        inputArray(19, 7) = 13

        inputArray(20, 1) = 29
        inputArray(20, 2) = 30
        inputArray(20, 3) = 34
        inputArray(20, 4) = 39
        inputArray(20, 5) = 17
        inputArray(20, 6) = 16
        inputArray(20, 7) = 20

        inputArray(21, 1) = 42
        inputArray(21, 2) = 10
        inputArray(21, 3) = 32
        inputArray(21, 4) = 28
        inputArray(21, 5) = 34
        inputArray(21, 6) = 45
        inputArray(21, 7) = 23

        inputArray(22, 1) = 39
        inputArray(22, 2) = 21
        inputArray(22, 3) = 44
        inputArray(22, 4) = 40
        inputArray(22, 5) = 20
        ' Overlap between two draws must be found by value, not by column. Rows 21 and 22 share
        ' exactly one number, 45, which happens to sit in column 6 of both.
        inputArray(22, 6) = 45
        inputArray(22, 7) = 9

        inputArray(23, 1) = 19
        inputArray(23, 2) = 25
        inputArray(23, 3) = 31
        inputArray(23, 4) = 44
        inputArray(23, 5) = 27
        inputArray(23, 6) = 10
        inputArray(23, 7) = 40

        inputArray(24, 1) = 3
        inputArray(24, 2) = 6
        inputArray(24, 3) = 11
        inputArray(24, 4) = 27
        inputArray(24, 5) = 28
        inputArray(24, 6) = 14
        inputArray(24, 7) = 19

        inputArray(25, 1) = 15
        inputArray(25, 2) = 12
        inputArray(25, 3) = 24
        inputArray(25, 4) = 35
        inputArray(25, 5) = 18
        inputArray(25, 6) = 29
        ' A per-draw total covers all seven columns. For row 25, 15 + 12 + 24 + 35 + 18 + 29 + 14
        ' = 147, an average of 147 / 7 = 21. Dropping column 7 would give 133 instead.
        inputArray(25, 7) = 14

        inputArray(26, 1) = 46
        inputArray(26, 2) = 5
        inputArray(26, 3) = 29
        inputArray(26, 4) = 31
        inputArray(26, 5) = 42
        inputArray(26, 6) = 28
        inputArray(26, 7) = 38

        inputArray(27, 1) = 20
        inputArray(27, 2) = 5
        inputArray(27, 3) = 28
        inputArray(27, 4) = 23
        inputArray(27, 5) = 38
        inputArray(27, 6) = 45
        inputArray(27, 7) = 17

        inputArray(28, 1) = 20
        inputArray(28, 2) = 9
        inputArray(28, 3) = 41
        inputArray(28, 4) = 12
        inputArray(28, 5) = 46
        inputArray(28, 6) = 2
        inputArray(28, 7) = 25

        inputArray(29, 1) = 18
        inputArray(29, 2) = 43
        inputArray(29, 3) = 2
        inputArray(29, 4) = 33
        inputArray(29, 5) = 44
        inputArray(29, 6) = 13
        inputArray(29, 7) = 1

        inputArray(30, 1) = 3
        inputArray(30, 2) = 41
        inputArray(30, 3) = 16
        inputArray(30, 4) = 34
        inputArray(30, 5) = 21
        inputArray(30, 6) = 7
        inputArray(30, 7) = 32

        inputArray(31, 1) = 18
        inputArray(31, 2) = 44
        inputArray(31, 3) = 28
        inputArray(31, 4) = 13
        inputArray(31, 5) = 36
        inputArray(31, 6) = 25
        ' The same number can change columns between draws. Here 3 is in column 7 of row 31 but in
        ' column 1 of row 30, so a column-by-column comparison of the two rows would miss the
        ' shared value.
        inputArray(31, 7) = 3

        inputArray(32, 1) = 38
        inputArray(32, 2) = 4
        inputArray(32, 3) = 30
        inputArray(32, 4) = 25
        inputArray(32, 5) = 35
        inputArray(32, 6) = 20
        inputArray(32, 7) = 15

        inputArray(33, 1) = 3
        inputArray(33, 2) = 23
        inputArray(33, 3) = 8
        inputArray(33, 4) = 41
        inputArray(33, 5) = 13
        inputArray(33, 6) = 33
        inputArray(33, 7) = 47

        inputArray(34, 1) = 40
        inputArray(34, 2) = 38
        inputArray(34, 3) = 35
        inputArray(34, 4) = 26
        inputArray(34, 5) = 41
        inputArray(34, 6) = 8
        inputArray(34, 7) = 4

        inputArray(35, 1) = 19
        inputArray(35, 2) = 20
        inputArray(35, 3) = 45
        inputArray(35, 4) = 41
        inputArray(35, 5) = 34
        inputArray(35, 6) = 29
        inputArray(35, 7) = 37

        inputArray(36, 1) = 46
        inputArray(36, 2) = 11
        inputArray(36, 3) = 25
        inputArray(36, 4) = 35
        inputArray(36, 5) = 1
        inputArray(36, 6) = 39
        inputArray(36, 7) = 2

        inputArray(37, 1) = 46
        inputArray(37, 2) = 9
        inputArray(37, 3) = 18
        inputArray(37, 4) = 8
        inputArray(37, 5) = 4
        inputArray(37, 6) = 5
        ' Summing row 37 over columns 1 to 7 gives 46 + 9 + 18 + 8 + 4 + 5 + 37 = 127. Summing
        ' only columns 1 to 6 gives 90. Any statistic meant to cover the whole draw must include
        ' this last cell.
        inputArray(37, 7) = 37

        inputArray(38, 1) = 26
        inputArray(38, 2) = 12
        inputArray(38, 3) = 1
        inputArray(38, 4) = 22
        inputArray(38, 5) = 32
        inputArray(38, 6) = 21
        inputArray(38, 7) = 31

        inputArray(39, 1) = 7
        inputArray(39, 2) = 27
        inputArray(39, 3) = 6
        inputArray(39, 4) = 3
        inputArray(39, 5) = 44
        inputArray(39, 6) = 19
        inputArray(39, 7) = 43

        ' Row 40 places four values above 40 (41, 45, 46 and 44) in columns 1, 2, 4 and 7. Its
        ' smallest value, 14, is in column 3, another case where position says nothing about size.
        inputArray(40, 1) = 41
        inputArray(40, 2) = 45
        inputArray(40, 3) = 14
        inputArray(40, 4) = 46
        inputArray(40, 5) = 15
        inputArray(40, 6) = 19
        inputArray(40, 7) = 44

        inputArray(41, 1) = 46
        inputArray(41, 2) = 38
        inputArray(41, 3) = 30
        inputArray(41, 4) = 33
        inputArray(41, 5) = 24
        inputArray(41, 6) = 41
        inputArray(41, 7) = 8

        inputArray(42, 1) = 9
        inputArray(42, 2) = 40
        inputArray(42, 3) = 6
        inputArray(42, 4) = 25
        inputArray(42, 5) = 11
        inputArray(42, 6) = 5
        inputArray(42, 7) = 43

        inputArray(43, 1) = 15
        inputArray(43, 2) = 23
        inputArray(43, 3) = 32
        inputArray(43, 4) = 8
        inputArray(43, 5) = 9
        inputArray(43, 6) = 38
        inputArray(43, 7) = 36

        inputArray(44, 1) = 40
        inputArray(44, 2) = 41
        inputArray(44, 3) = 39
        inputArray(44, 4) = 19
        inputArray(44, 5) = 31
        inputArray(44, 6) = 30
        inputArray(44, 7) = 42

        inputArray(45, 1) = 41
        inputArray(45, 2) = 28
        inputArray(45, 3) = 31
        inputArray(45, 4) = 20
        inputArray(45, 5) = 17
        inputArray(45, 6) = 18
        inputArray(45, 7) = 21

        ' The literals are Integer values. In an Integer array they are stored as they are, and in
        ' an Object array each cell ends up holding an Integer, so reading code can convert them
        ' back without loss.
        inputArray(46, 1) = 8
        inputArray(46, 2) = 36
        inputArray(46, 3) = 15
        inputArray(46, 4) = 1
        inputArray(46, 5) = 29
        inputArray(46, 6) = 19
        inputArray(46, 7) = 33

        inputArray(47, 1) = 9
        inputArray(47, 2) = 33
        inputArray(47, 3) = 28
        inputArray(47, 4) = 7
        inputArray(47, 5) = 34
        inputArray(47, 6) = 32
        inputArray(47, 7) = 46

        inputArray(48, 1) = 36
        inputArray(48, 2) = 6
        inputArray(48, 3) = 5
        inputArray(48, 4) = 33
        inputArray(48, 5) = 45
        inputArray(48, 6) = 24
        inputArray(48, 7) = 1

        inputArray(49, 1) = 24
        inputArray(49, 2) = 41
        inputArray(49, 3) = 4
        inputArray(49, 4) = 39
        inputArray(49, 5) = 27
        inputArray(49, 6) = 13
        inputArray(49, 7) = 34

        inputArray(50, 1) = 6
        inputArray(50, 2) = 24
        inputArray(50, 3) = 47
        inputArray(50, 4) = 28
        inputArray(50, 5) = 19
        inputArray(50, 6) = 32
        inputArray(50, 7) = 27

        inputArray(51, 1) = 36
        inputArray(51, 2) = 22
        inputArray(51, 3) = 35
        inputArray(51, 4) = 44
        inputArray(51, 5) = 29
        inputArray(51, 6) = 31
        inputArray(51, 7) = 3

        inputArray(52, 1) = 21
        inputArray(52, 2) = 46
        inputArray(52, 3) = 7
        inputArray(52, 4) = 17
        inputArray(52, 5) = 26
        inputArray(52, 6) = 24
        inputArray(52, 7) = 11

        inputArray(53, 1) = 38
        inputArray(53, 2) = 3
        inputArray(53, 3) = 29
        inputArray(53, 4) = 13
        inputArray(53, 5) = 21
        inputArray(53, 6) = 4
        inputArray(53, 7) = 34

        ' Calling the method again writes the same 784 values into the same cells, so repeat calls
        ' leave the table unchanged after the first. A successful call also overwrites every cell
        ' a failed earlier call had reached.
        inputArray(54, 1) = 13
        inputArray(54, 2) = 25
        inputArray(54, 3) = 42
        inputArray(54, 4) = 11
        inputArray(54, 5) = 8
        inputArray(54, 6) = 19
        inputArray(54, 7) = 29

        inputArray(55, 1) = 14
        inputArray(55, 2) = 12
        inputArray(55, 3) = 32
        inputArray(55, 4) = 10
        inputArray(55, 5) = 46
        inputArray(55, 6) = 28
        inputArray(55, 7) = 31

        inputArray(56, 1) = 33
        inputArray(56, 2) = 12
        inputArray(56, 3) = 7
        inputArray(56, 4) = 10
        inputArray(56, 5) = 36
        inputArray(56, 6) = 15
        inputArray(56, 7) = 38

        inputArray(57, 1) = 12
        inputArray(57, 2) = 13
        inputArray(57, 3) = 25
        inputArray(57, 4) = 29
        inputArray(57, 5) = 32
        inputArray(57, 6) = 46
        inputArray(57, 7) = 18

        inputArray(58, 1) = 5
        inputArray(58, 2) = 13
        inputArray(58, 3) = 24
        inputArray(58, 4) = 25
        inputArray(58, 5) = 31
        inputArray(58, 6) = 33
        ' Row 58 rises through column 6 (5, 13, 24, 25, 31, 33) and then drops to 2 in column 7. A
        ' check that looks only at the first few columns for order would wrongly conclude the row
        ' is sorted.
        inputArray(58, 7) = 2

        inputArray(59, 1) = 22
        inputArray(59, 2) = 6
        inputArray(59, 3) = 36
        inputArray(59, 4) = 39
        inputArray(59, 5) = 31
        inputArray(59, 6) = 8
        inputArray(59, 7) = 30

        inputArray(60, 1) = 26
        inputArray(60, 2) = 33
        inputArray(60, 3) = 6
        inputArray(60, 4) = 32
        inputArray(60, 5) = 23
        inputArray(60, 6) = 18
        inputArray(60, 7) = 11

        inputArray(61, 1) = 20
        inputArray(61, 2) = 16
        inputArray(61, 3) = 9
        inputArray(61, 4) = 17
        inputArray(61, 5) = 8
        inputArray(61, 6) = 6
        inputArray(61, 7) = 36

        ' Rows 61 and 62 share three values. 6 and 36 appear in the same columns, 6 and 7, in both
        ' rows. 8, however, is in column 5 of row 61 and column 1 of row 62, so only a value-based
        ' comparison finds all three.
        inputArray(62, 1) = 8
        inputArray(62, 2) = 5
        inputArray(62, 3) = 23
        inputArray(62, 4) = 42
        inputArray(62, 5) = 19
        inputArray(62, 6) = 6
        inputArray(62, 7) = 36

        inputArray(63, 1) = 34
        inputArray(63, 2) = 14
        inputArray(63, 3) = 41
        inputArray(63, 4) = 33
        inputArray(63, 5) = 39
        inputArray(63, 6) = 30
        inputArray(63, 7) = 9

        inputArray(64, 1) = 46
        inputArray(64, 2) = 27
        inputArray(64, 3) = 45
        inputArray(64, 4) = 33
        inputArray(64, 5) = 28
        inputArray(64, 6) = 36
        inputArray(64, 7) = 4

        inputArray(65, 1) = 35
        inputArray(65, 2) = 43
        inputArray(65, 3) = 40
        inputArray(65, 4) = 21
        inputArray(65, 5) = 30
        inputArray(65, 6) = 36
        inputArray(65, 7) = 22

        inputArray(66, 1) = 14
        inputArray(66, 2) = 5
        inputArray(66, 3) = 25
        inputArray(66, 4) = 41
        inputArray(66, 5) = 39
        inputArray(66, 6) = 20
        inputArray(66, 7) = 16

        inputArray(67, 1) = 38
        inputArray(67, 2) = 40
        inputArray(67, 3) = 19
        inputArray(67, 4) = 15
        inputArray(67, 5) = 18
        inputArray(67, 6) = 4
        inputArray(67, 7) = 36

        inputArray(68, 1) = 18
        inputArray(68, 2) = 17
        inputArray(68, 3) = 11
        inputArray(68, 4) = 25
        inputArray(68, 5) = 7
        inputArray(68, 6) = 1
        inputArray(68, 7) = 44

        ' Readers should loop from 1 to 112, not to UBound of the first dimension. In a larger
        ' array, rows past 112 keep whatever they held before, and looping to the upper bound
        ' would mix those cells in with the table.
        inputArray(69, 1) = 44
        inputArray(69, 2) = 19
        inputArray(69, 3) = 29
        inputArray(69, 4) = 9
        inputArray(69, 5) = 4
        inputArray(69, 6) = 23
        inputArray(69, 7) = 36

        inputArray(70, 1) = 34
        inputArray(70, 2) = 15
        inputArray(70, 3) = 40
        inputArray(70, 4) = 30
        inputArray(70, 5) = 37
        inputArray(70, 6) = 1
        inputArray(70, 7) = 33

        inputArray(71, 1) = 21
        inputArray(71, 2) = 39
        inputArray(71, 3) = 26
        inputArray(71, 4) = 12
        inputArray(71, 5) = 19
        inputArray(71, 6) = 30
        inputArray(71, 7) = 28

        inputArray(72, 1) = 22
        inputArray(72, 2) = 15
        inputArray(72, 3) = 30
        inputArray(72, 4) = 18
        inputArray(72, 5) = 17
        inputArray(72, 6) = 47
        inputArray(72, 7) = 8

        inputArray(73, 1) = 7
        inputArray(73, 2) = 12
        inputArray(73, 3) = 17
        inputArray(73, 4) = 30
        inputArray(73, 5) = 27
        inputArray(73, 6) = 33
        inputArray(73, 7) = 32

        inputArray(74, 1) = 31
        inputArray(74, 2) = 16
        inputArray(74, 3) = 3
        inputArray(74, 4) = 25
        inputArray(74, 5) = 4
        inputArray(74, 6) = 33
        inputArray(74, 7) = 36

        inputArray(75, 1) = 4
        inputArray(75, 2) = 23
        inputArray(75, 3) = 24
        inputArray(75, 4) = 6
        inputArray(75, 5) = 18
        inputArray(75, 6) = 46
        inputArray(75, 7) = 7

        inputArray(76, 1) = 19
        inputArray(76, 2) = 44
        inputArray(76, 3) = 32
        inputArray(76, 4) = 23
        inputArray(76, 5) = 22
        inputArray(76, 6) = 45
        inputArray(76, 7) = 3

        inputArray(77, 1) = 13
        inputArray(77, 2) = 46
        inputArray(77, 3) = 45
        inputArray(77, 4) = 28
        inputArray(77, 5) = 17
        inputArray(77, 6) = 4
        inputArray(77, 7) = 31

        ' Odd and even tallies per draw must include column 7. Row 78 has six even values (6, 8,
        ' 4, 12, 10, 16) and one odd value, 25. Without this row's last column the count would
        ' still be six even, but only by chance.
        inputArray(78, 1) = 6
        inputArray(78, 2) = 8
        inputArray(78, 3) = 25
        inputArray(78, 4) = 4
        inputArray(78, 5) = 12
        inputArray(78, 6) = 10
        inputArray(78, 7) = 16

        inputArray(79, 1) = 24
        inputArray(79, 2) = 27
        inputArray(79, 3) = 12
        inputArray(79, 4) = 16
        inputArray(79, 5) = 41
        inputArray(79, 6) = 46
        inputArray(79, 7) = 4

        inputArray(80, 1) = 43
        inputArray(80, 2) = 32
        inputArray(80, 3) = 22
        inputArray(80, 4) = 24
        inputArray(80, 5) = 23
        inputArray(80, 6) = 25
        inputArray(80, 7) = 39

        inputArray(81, 1) = 45
        inputArray(81, 2) = 6
        inputArray(81, 3) = 30
        inputArray(81, 4) = 29
        inputArray(81, 5) = 7
        inputArray(81, 6) = 28
        inputArray(81, 7) = 26

        inputArray(82, 1) = 15
        inputArray(82, 2) = 43
        inputArray(82, 3) = 27
        inputArray(82, 4) = 17
        inputArray(82, 5) = 23
        inputArray(82, 6) = 31
        inputArray(82, 7) = 6

        inputArray(83, 1) = 24
        inputArray(83, 2) = 28
        inputArray(83, 3) = 21
        inputArray(83, 4) = 26
        inputArray(83, 5) = 16
        inputArray(83, 6) = 20
        inputArray(83, 7) = 9

        inputArray(84, 1) = 38
        inputArray(84, 2) = 35
        inputArray(84, 3) = 39
        inputArray(84, 4) = 6
        inputArray(84, 5) = 12
        inputArray(84, 6) = 15
        inputArray(84, 7) = 47

        inputArray(85, 1) = 32
        inputArray(85, 2) = 15
        inputArray(85, 3) = 34
        inputArray(85, 4) = 9
        inputArray(85, 5) = 24
        inputArray(85, 6) = 29
        inputArray(85, 7) = 6

        inputArray(86, 1) = 24
        inputArray(86, 2) = 13
        inputArray(86, 3) = 44
        inputArray(86, 4) = 15
        inputArray(86, 5) = 38
        ' Sorting a copy of row 86 gives 1, 13, 15, 24, 28, 38, 44, while the stored order puts
        ' the smallest value, 1, in column 6. Sort a copy rather than the table itself if other
        ' code depends on the listed positions.
        inputArray(86, 6) = 1
        inputArray(86, 7) = 28

        inputArray(87, 1) = 17
        inputArray(87, 2) = 46
        inputArray(87, 3) = 15
        inputArray(87, 4) = 30
        inputArray(87, 5) = 3
        inputArray(87, 6) = 33
        inputArray(87, 7) = 1

        inputArray(88, 1) = 3
        inputArray(88, 2) = 40
        inputArray(88, 3) = 41
        inputArray(88, 4) = 9
        inputArray(88, 5) = 2
        inputArray(88, 6) = 33
        inputArray(88, 7) = 26

        inputArray(89, 1) = 42
        inputArray(89, 2) = 15
        inputArray(89, 3) = 39
        inputArray(89, 4) = 37
        inputArray(89, 5) = 13
        inputArray(89, 6) = 43
        inputArray(89, 7) = 22

        inputArray(90, 1) = 17
        inputArray(90, 2) = 30
        inputArray(90, 3) = 26
        inputArray(90, 4) = 19
        inputArray(90, 5) = 44
        inputArray(90, 6) = 10
        inputArray(90, 7) = 14

        inputArray(91, 1) = 32
        inputArray(91, 2) = 38
        inputArray(91, 3) = 35
        inputArray(91, 4) = 22
        inputArray(91, 5) = 47
        inputArray(91, 6) = 30
        inputArray(91, 7) = 11

        inputArray(92, 1) = 44
        inputArray(92, 2) = 41
        inputArray(92, 3) = 18
        inputArray(92, 4) = 12
        inputArray(92, 5) = 9
        inputArray(92, 6) = 2
        inputArray(92, 7) = 24

        inputArray(93, 1) = 34
        inputArray(93, 2) = 3
        inputArray(93, 3) = 9
        inputArray(93, 4) = 8
        inputArray(93, 5) = 17
        inputArray(93, 6) = 36
        inputArray(93, 7) = 38

        inputArray(94, 1) = 4
        inputArray(94, 2) = 25
        inputArray(94, 3) = 10
        inputArray(94, 4) = 2
        inputArray(94, 5) = 16
        inputArray(94, 6) = 43
        inputArray(94, 7) = 38

        inputArray(95, 1) = 22
        inputArray(95, 2) = 47
        inputArray(95, 3) = 26
        inputArray(95, 4) = 30
        inputArray(95, 5) = 16
        inputArray(95, 6) = 9
        ' Rows 94 and 95 share 16 in column 5 of both. They also share 10, which is in column 3 of
        ' row 94 but column 7 of row 95, here.
        inputArray(95, 7) = 10

        inputArray(96, 1) = 26
        inputArray(96, 2) = 14
        inputArray(96, 3) = 1
        inputArray(96, 4) = 40
        inputArray(96, 5) = 27
        inputArray(96, 6) = 42
        inputArray(96, 7) = 17

        inputArray(97, 1) = 33
        inputArray(97, 2) = 21
        inputArray(97, 3) = 6
        inputArray(97, 4) = 5
        inputArray(97, 5) = 25
        inputArray(97, 6) = 16
        inputArray(97, 7) = 19

        inputArray(98, 1) = 9
        inputArray(98, 2) = 6
        inputArray(98, 3) = 10
        inputArray(98, 4) = 23
        inputArray(98, 5) = 36
        inputArray(98, 6) = 35
        inputArray(98, 7) = 5

        inputArray(99, 1) = 39
        inputArray(99, 2) = 29
        inputArray(99, 3) = 3
        inputArray(99, 4) = 11
        inputArray(99, 5) = 22
        inputArray(99, 6) = 34
        inputArray(99, 7) = 46

        ' The method has no loops or branches. Its work is a fixed 784 assignments whatever the
        ' size of the array passed in, and it neither reads nor clears any cell.
        inputArray(100, 1) = 44
        inputArray(100, 2) = 14
        inputArray(100, 3) = 9
        inputArray(100, 4) = 10
        inputArray(100, 5) = 40
        inputArray(100, 6) = 34
        inputArray(100, 7) = 45

        inputArray(101, 1) = 11
        inputArray(101, 2) = 24
        inputArray(101, 3) = 31
        inputArray(101, 4) = 5
        inputArray(101, 5) = 10
        inputArray(101, 6) = 33
        inputArray(101, 7) = 36

        inputArray(102, 1) = 11
        inputArray(102, 2) = 3
        inputArray(102, 3) = 44
        inputArray(102, 4) = 39
        inputArray(102, 5) = 14
        inputArray(102, 6) = 26
        inputArray(102, 7) = 2

        inputArray(103, 1) = 4
        inputArray(103, 2) = 41
        inputArray(103, 3) = 30
        inputArray(103, 4) = 22
        inputArray(103, 5) = 24
        inputArray(103, 6) = 33
        inputArray(103, 7) = 5

        inputArray(104, 1) = 7
        inputArray(104, 2) = 14
        inputArray(104, 3) = 33
        inputArray(104, 4) = 29
        inputArray(104, 5) = 9
        inputArray(104, 6) = 6
        inputArray(104, 7) = 47

        inputArray(105, 1) = 4
        inputArray(105, 2) = 23
        inputArray(105, 3) = 1
        inputArray(105, 4) = 19
        inputArray(105, 5) = 18
        inputArray(105, 6) = 9
        inputArray(105, 7) = 45

        inputArray(106, 1) = 8
        inputArray(106, 2) = 47
        ' Number 9 appears in three consecutive draws, in a different column each time: column 5
        ' of row 104, column 6 of row 105 and column 3 of this row. A frequency count by value
        ' gets 3 for this stretch, while a count by fixed column finds no repeat.
        inputArray(106, 3) = 9
        inputArray(106, 4) = 2
        inputArray(106, 5) = 1
        inputArray(106, 6) = 20
        inputArray(106, 7) = 25

        inputArray(107, 1) = 11
        inputArray(107, 2) = 23
        inputArray(107, 3) = 24
        inputArray(107, 4) = 41
        inputArray(107, 5) = 5
        inputArray(107, 6) = 39
        inputArray(107, 7) = 3

        inputArray(108, 1) = 16
        inputArray(108, 2) = 44
        inputArray(108, 3) = 21
        inputArray(108, 4) = 8
        inputArray(108, 5) = 24
        inputArray(108, 6) = 32
        inputArray(108, 7) = 30

        inputArray(109, 1) = 35
        inputArray(109, 2) = 10
        inputArray(109, 3) = 36
        inputArray(109, 4) = 24
        inputArray(109, 5) = 33
        inputArray(109, 6) = 19
        inputArray(109, 7) = 39

        inputArray(110, 1) = 22
        inputArray(110, 2) = 11
        inputArray(110, 3) = 4
        inputArray(110, 4) = 1
        inputArray(110, 5) = 39
        inputArray(110, 6) = 30
        inputArray(110, 7) = 35

        inputArray(111, 1) = 26
        inputArray(111, 2) = 27
        inputArray(111, 3) = 14
        inputArray(111, 4) = 12
        inputArray(111, 5) = 35
        ' Number 4 is in column 3 of row 110, column 6 here in row 111 and column 7 of row 112,
        ' giving three hits across the last three rows.
        inputArray(111, 6) = 4
        inputArray(111, 7) = 25

        ' Row 112 is the highest row index written, so the first dimension's upper bound must be
        ' at least 112. If it is 111, the method fails here, after rows 1 to 111 are complete.
        inputArray(112, 1) = 37
        ' The method checks neither rank nor bounds before writing. A caller wanting
        ' all-or-nothing behaviour can test Rank = 2, UBound(inputArray, 1) >= 112 and
        ' UBound(inputArray, 2) >= 7 first, so that no half-filled table is left behind.
        inputArray(112, 2) = 43
        inputArray(112, 3) = 34
        inputArray(112, 4) = 5
        inputArray(112, 5) = 39
        ' The method returns no value or status. A caller learns that its array was too small only
        ' through the exception thrown during the fill, and a normal return means all 784 cells
        ' have been written.
        inputArray(112, 6) = 42
        ' A number can appear in many different draws. Code that counts how often each number
        ' occurs should therefore visit all 784 cells rather than stopping at the first match.
        inputArray(112, 7) = 4


    End Sub

End Class
