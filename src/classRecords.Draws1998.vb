Partial Public Class classRecords

    ''' <summary>
    ''' Writes 114 fixed entries of seven whole numbers each into the caller's two-dimensional
    ''' array. Rows 1 to 114 and columns 1 to 7 are filled, so the array must have rank 2 with upper
    ''' bounds of at least 114 and 7.
    ''' </summary>
    Public Sub loadpass1998(ByRef inputArray As System.Array)

        ' Within a row, the seven values are stored in the order given here, not sorted. This row
        ' runs 39, 22, 10, and so on. Code that reads a row must not rely on ascending order, and
        ' re-sorting these lines would change which value sits in which column.
        inputArray(1, 1) = 39
        ' Nothing checks the array's shape or bounds before writing, and the writes run strictly
        ' in source order. Suppose the second dimension's upper bound is only 6. Cells (1,1) to
        ' (1,6) are then already stored when the write to (1,7) raises an exception. The caller is
        ' left with a partly filled array, and no later rows are written.
        inputArray(1, 2) = 22
        inputArray(1, 3) = 10
        inputArray(1, 4) = 35
        inputArray(1, 5) = 37
        inputArray(1, 6) = 5
        ' Column 7 is the highest column written, so the second dimension needs an upper bound of
        ' at least 7.
        inputArray(1, 7) = 25

        ' Each block of seven writes is one entry. The first index is the entry number and runs
        ' from 1 to 114 with no gaps. Moving a block to a different first index changes which
        ' entry callers get for that number.
        inputArray(2, 1) = 47
        ' No write uses index 0 in either dimension. A zero-based array declared as (114, 7)
        ' therefore keeps whatever row 0 and column 0 held before the call. A caller that scans
        ' from index 0 reads those untouched cells alongside the loaded data.
        inputArray(2, 2) = 15
        inputArray(2, 3) = 31
        inputArray(2, 4) = 41
        inputArray(2, 5) = 9
        inputArray(2, 6) = 32
        inputArray(2, 7) = 14

        ' Columns are not ordered, so a reader needs all seven cells to find a row's extremes.
        ' Here 32, 8, 4, 33, 35, 11, 3 give a largest of 35 in column 5 and a smallest of 3 in
        ' column 7. Taking column 1 or column 7 as the maximum or minimum would be wrong.
        inputArray(3, 1) = 32
        inputArray(3, 2) = 8
        inputArray(3, 3) = 4
        inputArray(3, 4) = 33
        inputArray(3, 5) = 35
        inputArray(3, 6) = 11
        inputArray(3, 7) = 3

        ' Every value written across the 114 rows lies from 1 to 47 inclusive, so an element type
        ' as narrow as Byte can hold each one. None of the values is 0. After a full run, any zero
        ' inside rows 1 to 114 and columns 1 to 7 cannot have come from this method.
        inputArray(4, 1) = 33
        inputArray(4, 2) = 44
        inputArray(4, 3) = 26
        inputArray(4, 4) = 43
        inputArray(4, 5) = 25
        inputArray(4, 6) = 1
        inputArray(4, 7) = 18

        inputArray(5, 1) = 11
        inputArray(5, 2) = 22
        ' Comparing two entries column by column undercounts shared values, because the column
        ' order is arbitrary. Rows 1 and 5 both contain 22 and 37. Only 22 sits in the same
        ' column, column 2, in both rows. A position-wise match finds 1 shared value where a set
        ' comparison finds 2.
        inputArray(5, 3) = 27
        inputArray(5, 4) = 43
        inputArray(5, 5) = 3
        inputArray(5, 6) = 4
        inputArray(5, 7) = 37

        ' Values repeat across rows, so a number alone does not point back to one entry. For
        ' example, 47 is written to column 1 of rows 2 and 30 and to column 2 of row 20. A lookup
        ' by value has to collect or scan every matching row rather than stopping at the first.
        inputArray(6, 1) = 25
        inputArray(6, 2) = 45
        inputArray(6, 3) = 13
        inputArray(6, 4) = 34
        inputArray(6, 5) = 19
        inputArray(6, 6) = 35
        inputArray(6, 7) = 24

        ' A second call writes the same 798 cells (114 rows times 7 columns) with the same
        ' literals. Any cell in that range that the caller changed between calls is overwritten,
        ' and cells outside the range are left alone.
        inputArray(7, 1) = 13
        inputArray(7, 2) = 20
        inputArray(7, 3) = 26
        inputArray(7, 4) = 31
        inputArray(7, 5) = 1
        inputArray(7, 6) = 45
        inputArray(7, 7) = 40

        inputArray(8, 1) = 29
        inputArray(8, 2) = 11
        inputArray(8, 3) = 22
        inputArray(8, 4) = 4
        inputArray(8, 5) = 30
        inputArray(8, 6) = 45
        inputArray(8, 7) = 25

        ' A per-row figure that ignores position, such as a sum, is unaffected by the unsorted
        ' order. This row sums 9 + 14 + 16 + 30 + 17 + 13 + 39 = 138, and sorting the row would
        ' change which value sits in each column but not that total.
        inputArray(9, 1) = 9
        inputArray(9, 2) = 14
        inputArray(9, 3) = 16
        inputArray(9, 4) = 30
        inputArray(9, 5) = 17
        inputArray(9, 6) = 13
        inputArray(9, 7) = 39

        inputArray(10, 1) = 11
        inputArray(10, 2) = 17
        inputArray(10, 3) = 25
        inputArray(10, 4) = 28
        inputArray(10, 5) = 43
        inputArray(10, 6) = 3
        inputArray(10, 7) = 26

        ' No row repeats a value within its own seven columns, so each row can be treated as a set
        ' of seven distinct numbers. Changing one literal to a value the row already holds would
        ' break that. For example, turning column 4's 9 into 28, which column 7 already holds,
        ' leaves only six distinct values.
        inputArray(11, 1) = 37
        inputArray(11, 2) = 2
        inputArray(11, 3) = 17
        inputArray(11, 4) = 9
        inputArray(11, 5) = 15
        inputArray(11, 6) = 8
        inputArray(11, 7) = 28

        ' A column is not tied to any band of sizes. Column 1 holds 31 here, 24 in row 13 and 44
        ' in row 14. Code that expects a given column to hold small or large values will misread
        ' the data.
        inputArray(12, 1) = 31
        inputArray(12, 2) = 1
        inputArray(12, 3) = 30
        inputArray(12, 4) = 28
        inputArray(12, 5) = 33
        inputArray(12, 6) = 6
        inputArray(12, 7) = 22

        inputArray(13, 1) = 24
        inputArray(13, 2) = 26
        inputArray(13, 3) = 11
        inputArray(13, 4) = 15
        inputArray(13, 5) = 32
        inputArray(13, 6) = 25
        inputArray(13, 7) = 30

        inputArray(14, 1) = 44
        inputArray(14, 2) = 35
        inputArray(14, 3) = 37
        inputArray(14, 4) = 30
        inputArray(14, 5) = 32
        inputArray(14, 6) = 29
        inputArray(14, 7) = 21

        inputArray(15, 1) = 34
        inputArray(15, 2) = 32
        inputArray(15, 3) = 12
        inputArray(15, 4) = 27
        inputArray(15, 5) = 19
        inputArray(15, 6) = 25
        inputArray(15, 7) = 1

        inputArray(16, 1) = 23
        inputArray(16, 2) = 19
        inputArray(16, 3) = 26
        inputArray(16, 4) = 27
        inputArray(16, 5) = 2
        inputArray(16, 6) = 46
        inputArray(16, 7) = 30

        ' Columns past 7 are never written either. In an array wider than seven columns, those
        ' cells keep their earlier contents for every row, the same as rows after 114.
        inputArray(17, 1) = 42
        inputArray(17, 2) = 23
        inputArray(17, 3) = 1
        inputArray(17, 4) = 33
        inputArray(17, 5) = 12
        inputArray(17, 6) = 10
        inputArray(17, 7) = 39

        inputArray(18, 1) = 16
        inputArray(18, 2) = 20
        inputArray(18, 3) = 22
        inputArray(18, 4) = 1
        inputArray(18, 5) = 17
        inputArray(18, 6) = 40
        inputArray(18, 7) = 34

        inputArray(19, 1) = 43
        inputArray(19, 2) = 46
        inputArray(19, 3) = 41
        inputArray(19, 4) = 20
        inputArray(19, 5) = 23
        inputArray(19, 6) = 22
        inputArray(19, 7) = 8

        ' This row holds both the smallest and the largest value used anywhere in the method: 47
        ' in column 2 and 1 in column 7. Its spread is 47 − 1 = 46, the widest any row can have
        ' with values kept between 1 and 47.
        inputArray(20, 1) = 5
        inputArray(20, 2) = 47
        inputArray(20, 3) = 22
        inputArray(20, 4) = 29
        inputArray(20, 5) = 26
        inputArray(20, 6) = 24
        inputArray(20, 7) = 1

        inputArray(21, 1) = 37
        inputArray(21, 2) = 30
        inputArray(21, 3) = 25
        inputArray(21, 4) = 36
        inputArray(21, 5) = 40
        inputArray(21, 6) = 19
        inputArray(21, 7) = 14

        inputArray(22, 1) = 15
        inputArray(22, 2) = 14
        inputArray(22, 3) = 24
        inputArray(22, 4) = 34
        inputArray(22, 5) = 2
        inputArray(22, 6) = 43
        inputArray(22, 7) = 25

        inputArray(23, 1) = 34
        inputArray(23, 2) = 19
        inputArray(23, 3) = 45
        inputArray(23, 4) = 17
        inputArray(23, 5) = 47
        inputArray(23, 6) = 2
        inputArray(23, 7) = 12

        ' Neighbouring entries are not linked by their values. Rows 23 and 24 both begin with 34
        ' in column 1 but share no other value. Nothing about one row can be inferred from the row
        ' before or after it.
        inputArray(24, 1) = 34
        inputArray(24, 2) = 28
        inputArray(24, 3) = 46
        inputArray(24, 4) = 15
        inputArray(24, 5) = 22
        inputArray(24, 6) = 1
        inputArray(24, 7) = 14

        inputArray(25, 1) = 11
        inputArray(25, 2) = 18
        inputArray(25, 3) = 15
        inputArray(25, 4) = 5
        inputArray(25, 5) = 37
        inputArray(25, 6) = 36
        inputArray(25, 7) = 39

        inputArray(26, 1) = 45
        inputArray(26, 2) = 7
        inputArray(26, 3) = 12
        inputArray(26, 4) = 44
        inputArray(26, 5) = 6
        inputArray(26, 6) = 46
        inputArray(26, 7) = 23

        inputArray(27, 1) = 15
        inputArray(27, 2) = 19
        inputArray(27, 3) = 37
        inputArray(27, 4) = 33
        inputArray(27, 5) = 21
        inputArray(27, 6) = 17
        inputArray(27, 7) = 2

        inputArray(28, 1) = 16
        inputArray(28, 2) = 31
        inputArray(28, 3) = 6
        inputArray(28, 4) = 24
        inputArray(28, 5) = 2
        inputArray(28, 6) = 22
        inputArray(28, 7) = 32

        inputArray(29, 1) = 13
        inputArray(29, 2) = 32
        inputArray(29, 3) = 46
        inputArray(29, 4) = 7
        inputArray(29, 5) = 25
        inputArray(29, 6) = 28
        inputArray(29, 7) = 17

        inputArray(30, 1) = 47
        inputArray(30, 2) = 3
        inputArray(30, 3) = 30
        inputArray(30, 4) = 7
        inputArray(30, 5) = 38
        inputArray(30, 6) = 35
        inputArray(30, 7) = 39

        inputArray(31, 1) = 42
        inputArray(31, 2) = 23
        inputArray(31, 3) = 47
        inputArray(31, 4) = 22
        inputArray(31, 5) = 34
        inputArray(31, 6) = 1
        inputArray(31, 7) = 39

        inputArray(32, 1) = 27
        inputArray(32, 2) = 42
        inputArray(32, 3) = 11
        inputArray(32, 4) = 20
        inputArray(32, 5) = 45
        inputArray(32, 6) = 12
        inputArray(32, 7) = 25

        inputArray(33, 1) = 29
        inputArray(33, 2) = 26
        inputArray(33, 3) = 38
        inputArray(33, 4) = 32
        inputArray(33, 5) = 5
        inputArray(33, 6) = 24
        inputArray(33, 7) = 19

        ' Rows 32 and 34 share 42, 11 and 45, each in the same column (2, 3 and 5). They share
        ' nothing else, so here a column-by-column comparison and a set comparison both count 3,
        ' unlike rows 1 and 5.
        inputArray(34, 1) = 23
        inputArray(34, 2) = 42
        inputArray(34, 3) = 11
        inputArray(34, 4) = 30
        inputArray(34, 5) = 45
        inputArray(34, 6) = 22
        inputArray(34, 7) = 39

        inputArray(35, 1) = 17
        inputArray(35, 2) = 41
        inputArray(35, 3) = 23
        inputArray(35, 4) = 13
        inputArray(35, 5) = 4
        inputArray(35, 6) = 33
        inputArray(35, 7) = 9

        inputArray(36, 1) = 37
        inputArray(36, 2) = 11
        inputArray(36, 3) = 24
        inputArray(36, 4) = 38
        inputArray(36, 5) = 46
        inputArray(36, 6) = 43
        inputArray(36, 7) = 18

        inputArray(37, 1) = 39
        inputArray(37, 2) = 4
        inputArray(37, 3) = 27
        inputArray(37, 4) = 19
        inputArray(37, 5) = 34
        inputArray(37, 6) = 12
        inputArray(37, 7) = 42

        inputArray(38, 1) = 26
        inputArray(38, 2) = 2
        inputArray(38, 3) = 15
        inputArray(38, 4) = 30
        inputArray(38, 5) = 12
        inputArray(38, 6) = 16
        inputArray(38, 7) = 24

        inputArray(39, 1) = 39
        inputArray(39, 2) = 6
        inputArray(39, 3) = 34
        inputArray(39, 4) = 2
        inputArray(39, 5) = 33
        inputArray(39, 6) = 24
        inputArray(39, 7) = 26

        inputArray(40, 1) = 26
        inputArray(40, 2) = 13
        inputArray(40, 3) = 37
        inputArray(40, 4) = 25
        inputArray(40, 5) = 17
        inputArray(40, 6) = 38
        inputArray(40, 7) = 16

        inputArray(41, 1) = 7
        inputArray(41, 2) = 12
        inputArray(41, 3) = 28
        inputArray(41, 4) = 15
        inputArray(41, 5) = 2
        inputArray(41, 6) = 31
        inputArray(41, 7) = 19

        inputArray(42, 1) = 36
        inputArray(42, 2) = 43
        inputArray(42, 3) = 32
        inputArray(42, 4) = 18
        inputArray(42, 5) = 15
        inputArray(42, 6) = 1
        inputArray(42, 7) = 31

        inputArray(43, 1) = 7
        inputArray(43, 2) = 20
        inputArray(43, 3) = 46
        inputArray(43, 4) = 37
        inputArray(43, 5) = 3
        inputArray(43, 6) = 5
        inputArray(43, 7) = 16

        inputArray(44, 1) = 16
        inputArray(44, 2) = 34
        inputArray(44, 3) = 47
        inputArray(44, 4) = 33
        inputArray(44, 5) = 19
        inputArray(44, 6) = 4
        inputArray(44, 7) = 39

        inputArray(45, 1) = 12
        inputArray(45, 2) = 8
        inputArray(45, 3) = 39
        inputArray(45, 4) = 3
        inputArray(45, 5) = 7
        inputArray(45, 6) = 1
        inputArray(45, 7) = 34

        inputArray(46, 1) = 35
        inputArray(46, 2) = 11
        inputArray(46, 3) = 18
        inputArray(46, 4) = 29
        inputArray(46, 5) = 23
        inputArray(46, 6) = 39
        inputArray(46, 7) = 36

        ' A row's spread can be narrow. Here the values run from 22 to 39, a range of 17, against
        ' 46 for row 20. Code that scales or buckets values by a row's own minimum and maximum
        ' should not expect a fixed width.
        inputArray(47, 1) = 22
        inputArray(47, 2) = 39
        inputArray(47, 3) = 24
        inputArray(47, 4) = 28
        inputArray(47, 5) = 29
        inputArray(47, 6) = 23
        inputArray(47, 7) = 38

        inputArray(48, 1) = 18
        inputArray(48, 2) = 5
        inputArray(48, 3) = 41
        inputArray(48, 4) = 33
        inputArray(48, 5) = 13
        inputArray(48, 6) = 23
        inputArray(48, 7) = 37

        inputArray(49, 1) = 12
        inputArray(49, 2) = 5
        inputArray(49, 3) = 3
        inputArray(49, 4) = 29
        inputArray(49, 5) = 45
        inputArray(49, 6) = 36
        inputArray(49, 7) = 40

        inputArray(50, 1) = 35
        inputArray(50, 2) = 33
        inputArray(50, 3) = 19
        inputArray(50, 4) = 27
        inputArray(50, 5) = 7
        inputArray(50, 6) = 43
        inputArray(50, 7) = 9

        inputArray(51, 1) = 15
        inputArray(51, 2) = 4
        inputArray(51, 3) = 38
        inputArray(51, 4) = 36
        inputArray(51, 5) = 39
        inputArray(51, 6) = 5
        inputArray(51, 7) = 46

        inputArray(52, 1) = 28
        inputArray(52, 2) = 4
        inputArray(52, 3) = 21
        inputArray(52, 4) = 13
        inputArray(52, 5) = 42
        inputArray(52, 6) = 12
        inputArray(52, 7) = 41

        inputArray(53, 1) = 43
        inputArray(53, 2) = 2
        inputArray(53, 3) = 29
        inputArray(53, 4) = 9
        inputArray(53, 5) = 32
        inputArray(53, 6) = 5
        inputArray(53, 7) = 47

        inputArray(54, 1) = 35
        inputArray(54, 2) = 25
        inputArray(54, 3) = 31
        inputArray(54, 4) = 47
        inputArray(54, 5) = 11
        inputArray(54, 6) = 44
        inputArray(54, 7) = 30

        inputArray(55, 1) = 35
        inputArray(55, 2) = 43
        inputArray(55, 3) = 29
        inputArray(55, 4) = 45
        inputArray(55, 5) = 30
        inputArray(55, 6) = 4
        inputArray(55, 7) = 25

        inputArray(56, 1) = 22
        inputArray(56, 2) = 45
        inputArray(56, 3) = 6
        inputArray(56, 4) = 30
        inputArray(56, 5) = 32
        inputArray(56, 6) = 1
        inputArray(56, 7) = 16

        inputArray(57, 1) = 28
        inputArray(57, 2) = 45
        inputArray(57, 3) = 22
        inputArray(57, 4) = 39
        inputArray(57, 5) = 9
        inputArray(57, 6) = 20
        inputArray(57, 7) = 19

        inputArray(58, 1) = 28
        inputArray(58, 2) = 39
        inputArray(58, 3) = 35
        inputArray(58, 4) = 8
        inputArray(58, 5) = 12
        inputArray(58, 6) = 3
        inputArray(58, 7) = 37

        inputArray(59, 1) = 8
        inputArray(59, 2) = 44
        inputArray(59, 3) = 12
        inputArray(59, 4) = 24
        inputArray(59, 5) = 23
        inputArray(59, 6) = 5
        inputArray(59, 7) = 31

        ' Runs of close values can still be out of order. Columns 5, 6 and 7 hold 25, 24, 23,
        ' which descend, while column 1 holds 2 and column 2 holds 27. A check that compares only
        ' the first two columns would see 2 before 27 and wrongly judge the row ascending.
        inputArray(60, 1) = 2
        inputArray(60, 2) = 27
        inputArray(60, 3) = 26
        inputArray(60, 4) = 13
        inputArray(60, 5) = 25
        inputArray(60, 6) = 24
        inputArray(60, 7) = 23

        inputArray(61, 1) = 22
        inputArray(61, 2) = 35
        inputArray(61, 3) = 32
        inputArray(61, 4) = 36
        inputArray(61, 5) = 20
        inputArray(61, 6) = 30
        inputArray(61, 7) = 33

        inputArray(62, 1) = 3
        inputArray(62, 2) = 25
        inputArray(62, 3) = 24
        inputArray(62, 4) = 22
        inputArray(62, 5) = 41
        inputArray(62, 6) = 2
        inputArray(62, 7) = 27

        inputArray(63, 1) = 1
        inputArray(63, 2) = 23
        inputArray(63, 3) = 18
        inputArray(63, 4) = 5
        inputArray(63, 5) = 3
        inputArray(63, 6) = 14
        inputArray(63, 7) = 25

        inputArray(64, 1) = 17
        inputArray(64, 2) = 24
        inputArray(64, 3) = 40
        inputArray(64, 4) = 35
        inputArray(64, 5) = 3
        inputArray(64, 6) = 34
        inputArray(64, 7) = 15

        inputArray(65, 1) = 28
        inputArray(65, 2) = 16
        inputArray(65, 3) = 1
        inputArray(65, 4) = 32
        inputArray(65, 5) = 36
        inputArray(65, 6) = 38
        inputArray(65, 7) = 14

        inputArray(66, 1) = 46
        inputArray(66, 2) = 26
        inputArray(66, 3) = 22
        inputArray(66, 4) = 25
        inputArray(66, 5) = 40
        inputArray(66, 6) = 16
        inputArray(66, 7) = 44

        inputArray(67, 1) = 28
        inputArray(67, 2) = 41
        inputArray(67, 3) = 15
        inputArray(67, 4) = 36
        inputArray(67, 5) = 21
        inputArray(67, 6) = 2
        inputArray(67, 7) = 3

        inputArray(68, 1) = 42
        inputArray(68, 2) = 27
        inputArray(68, 3) = 14
        inputArray(68, 4) = 31
        inputArray(68, 5) = 1
        inputArray(68, 6) = 35
        inputArray(68, 7) = 5

        inputArray(69, 1) = 30
        inputArray(69, 2) = 26
        inputArray(69, 3) = 34
        inputArray(69, 4) = 16
        inputArray(69, 5) = 17
        inputArray(69, 6) = 35
        inputArray(69, 7) = 13

        inputArray(70, 1) = 47
        inputArray(70, 2) = 17
        inputArray(70, 3) = 12
        inputArray(70, 4) = 46
        inputArray(70, 5) = 15
        inputArray(70, 6) = 29
        inputArray(70, 7) = 23

        inputArray(71, 1) = 38
        inputArray(71, 2) = 15
        inputArray(71, 3) = 35
        inputArray(71, 4) = 10
        inputArray(71, 5) = 18
        inputArray(71, 6) = 39
        inputArray(71, 7) = 12

        inputArray(72, 1) = 18
        inputArray(72, 2) = 20
        inputArray(72, 3) = 47
        inputArray(72, 4) = 23
        inputArray(72, 5) = 43
        inputArray(72, 6) = 19
        inputArray(72, 7) = 40

        ' Values are not spread evenly within a row. The smallest here is 27 in column 4, so the
        ' whole entry sits in the upper part of the 1 to 47 range. Its sum is 261, giving a mean
        ' of 261 / 7, about 37.3.
        inputArray(73, 1) = 42
        inputArray(73, 2) = 28
        inputArray(73, 3) = 47
        inputArray(73, 4) = 27
        inputArray(73, 5) = 43
        inputArray(73, 6) = 40
        inputArray(73, 7) = 34

        inputArray(74, 1) = 14
        inputArray(74, 2) = 4
        inputArray(74, 3) = 7
        inputArray(74, 4) = 18
        inputArray(74, 5) = 34
        inputArray(74, 6) = 19
        inputArray(74, 7) = 20

        inputArray(75, 1) = 42
        inputArray(75, 2) = 39
        inputArray(75, 3) = 23
        inputArray(75, 4) = 46
        inputArray(75, 5) = 14
        inputArray(75, 6) = 21
        inputArray(75, 7) = 37

        inputArray(76, 1) = 22
        inputArray(76, 2) = 17
        inputArray(76, 3) = 21
        inputArray(76, 4) = 15
        inputArray(76, 5) = 1
        inputArray(76, 6) = 12
        inputArray(76, 7) = 29

        inputArray(77, 1) = 34
        inputArray(77, 2) = 5
        inputArray(77, 3) = 24
        inputArray(77, 4) = 44
        inputArray(77, 5) = 36
        inputArray(77, 6) = 33
        inputArray(77, 7) = 42

        inputArray(78, 1) = 22
        inputArray(78, 2) = 20
        inputArray(78, 3) = 2
        inputArray(78, 4) = 17
        inputArray(78, 5) = 33
        inputArray(78, 6) = 29
        inputArray(78, 7) = 25

        inputArray(79, 1) = 47
        inputArray(79, 2) = 6
        inputArray(79, 3) = 35
        inputArray(79, 4) = 45
        inputArray(79, 5) = 8
        inputArray(79, 6) = 13
        inputArray(79, 7) = 9

        inputArray(80, 1) = 11
        inputArray(80, 2) = 40
        inputArray(80, 3) = 26
        inputArray(80, 4) = 5
        inputArray(80, 5) = 14
        inputArray(80, 6) = 31
        inputArray(80, 7) = 13

        inputArray(81, 1) = 26
        inputArray(81, 2) = 34
        inputArray(81, 3) = 12
        inputArray(81, 4) = 8
        inputArray(81, 5) = 9
        inputArray(81, 6) = 23
        inputArray(81, 7) = 47

        inputArray(82, 1) = 44
        inputArray(82, 2) = 12
        inputArray(82, 3) = 5
        inputArray(82, 4) = 4
        inputArray(82, 5) = 46
        inputArray(82, 6) = 40
        inputArray(82, 7) = 35

        inputArray(83, 1) = 41
        inputArray(83, 2) = 43
        inputArray(83, 3) = 4
        inputArray(83, 4) = 42
        inputArray(83, 5) = 39
        inputArray(83, 6) = 12
        inputArray(83, 7) = 31

        inputArray(84, 1) = 3
        inputArray(84, 2) = 37
        inputArray(84, 3) = 15
        inputArray(84, 4) = 32
        inputArray(84, 5) = 14
        inputArray(84, 6) = 21
        inputArray(84, 7) = 29

        inputArray(85, 1) = 31
        inputArray(85, 2) = 38
        inputArray(85, 3) = 19
        inputArray(85, 4) = 17
        inputArray(85, 5) = 12
        inputArray(85, 6) = 37
        inputArray(85, 7) = 20

        inputArray(86, 1) = 5
        inputArray(86, 2) = 20
        inputArray(86, 3) = 30
        inputArray(86, 4) = 22
        inputArray(86, 5) = 33
        inputArray(86, 6) = 31
        inputArray(86, 7) = 19

        inputArray(87, 1) = 17
        inputArray(87, 2) = 47
        inputArray(87, 3) = 15
        inputArray(87, 4) = 19
        inputArray(87, 5) = 39
        inputArray(87, 6) = 11
        inputArray(87, 7) = 28

        inputArray(88, 1) = 44
        inputArray(88, 2) = 17
        inputArray(88, 3) = 3
        inputArray(88, 4) = 9
        inputArray(88, 5) = 8
        inputArray(88, 6) = 27
        inputArray(88, 7) = 25

        inputArray(89, 1) = 21
        inputArray(89, 2) = 47
        inputArray(89, 3) = 18
        inputArray(89, 4) = 9
        inputArray(89, 5) = 31
        inputArray(89, 6) = 40
        inputArray(89, 7) = 34

        inputArray(90, 1) = 12
        inputArray(90, 2) = 30
        inputArray(90, 3) = 45
        inputArray(90, 4) = 41
        inputArray(90, 5) = 11
        inputArray(90, 6) = 37
        inputArray(90, 7) = 2

        ' A membership test on one row has to compare against all seven columns. The value 1 in
        ' this row matches only at column 6, so a search that stops early or checks only some
        ' columns would miss it.
        inputArray(91, 1) = 8
        inputArray(91, 2) = 40
        inputArray(91, 3) = 38
        inputArray(91, 4) = 15
        inputArray(91, 5) = 27
        inputArray(91, 6) = 1
        inputArray(91, 7) = 14

        inputArray(92, 1) = 6
        inputArray(92, 2) = 17
        inputArray(92, 3) = 5
        inputArray(92, 4) = 34
        inputArray(92, 5) = 37
        inputArray(92, 6) = 4
        inputArray(92, 7) = 2

        inputArray(93, 1) = 18
        inputArray(93, 2) = 21
        inputArray(93, 3) = 19
        inputArray(93, 4) = 1
        inputArray(93, 5) = 11
        inputArray(93, 6) = 34
        inputArray(93, 7) = 12

        inputArray(94, 1) = 28
        inputArray(94, 2) = 13
        inputArray(94, 3) = 20
        inputArray(94, 4) = 14
        inputArray(94, 5) = 43
        inputArray(94, 6) = 2
        inputArray(94, 7) = 31

        inputArray(95, 1) = 34
        inputArray(95, 2) = 42
        inputArray(95, 3) = 11
        inputArray(95, 4) = 7
        inputArray(95, 5) = 33
        inputArray(95, 6) = 25
        inputArray(95, 7) = 45

        inputArray(96, 1) = 29
        inputArray(96, 2) = 18
        inputArray(96, 3) = 40
        inputArray(96, 4) = 31
        inputArray(96, 5) = 35
        inputArray(96, 6) = 28
        inputArray(96, 7) = 34

        inputArray(97, 1) = 32
        inputArray(97, 2) = 22
        inputArray(97, 3) = 27
        inputArray(97, 4) = 41
        inputArray(97, 5) = 10
        inputArray(97, 6) = 26
        inputArray(97, 7) = 13

        inputArray(98, 1) = 2
        inputArray(98, 2) = 9
        inputArray(98, 3) = 27
        inputArray(98, 4) = 30
        inputArray(98, 5) = 24
        inputArray(98, 6) = 32
        inputArray(98, 7) = 19

        inputArray(99, 1) = 29
        inputArray(99, 2) = 42
        inputArray(99, 3) = 45
        inputArray(99, 4) = 36
        inputArray(99, 5) = 34
        inputArray(99, 6) = 44
        inputArray(99, 7) = 26

        inputArray(100, 1) = 42
        inputArray(100, 2) = 19
        inputArray(100, 3) = 45
        inputArray(100, 4) = 46
        inputArray(100, 5) = 31
        inputArray(100, 6) = 23
        inputArray(100, 7) = 8

        inputArray(101, 1) = 38
        inputArray(101, 2) = 7
        inputArray(101, 3) = 1
        inputArray(101, 4) = 33
        inputArray(101, 5) = 23
        inputArray(101, 6) = 32
        inputArray(101, 7) = 41

        ' By contrast with row 73, six of these seven values are 13 or below, and only column 7 is
        ' large, at 32. The sum is 72, so the row's mean is 72 / 7, about 10.3, well under 24, the
        ' midpoint of the 1 to 47 range.
        inputArray(102, 1) = 7
        inputArray(102, 2) = 1
        inputArray(102, 3) = 6
        inputArray(102, 4) = 5
        inputArray(102, 5) = 8
        inputArray(102, 6) = 13
        inputArray(102, 7) = 32

        inputArray(103, 1) = 10
        inputArray(103, 2) = 17
        inputArray(103, 3) = 34
        inputArray(103, 4) = 41
        inputArray(103, 5) = 23
        inputArray(103, 6) = 40
        inputArray(103, 7) = 24

        inputArray(104, 1) = 8
        inputArray(104, 2) = 41
        inputArray(104, 3) = 32
        inputArray(104, 4) = 10
        inputArray(104, 5) = 1
        inputArray(104, 6) = 6
        inputArray(104, 7) = 38

        inputArray(105, 1) = 26
        inputArray(105, 2) = 34
        inputArray(105, 3) = 33
        inputArray(105, 4) = 11
        inputArray(105, 5) = 36
        inputArray(105, 6) = 1
        inputArray(105, 7) = 16

        ' Deleting a block leaves a gap rather than shifting the later rows up. The caller's cells
        ' for the missing row keep their previous contents, and every later entry keeps its old
        ' number.
        inputArray(106, 1) = 7
        inputArray(106, 2) = 32
        inputArray(106, 3) = 44
        inputArray(106, 4) = 4
        inputArray(106, 5) = 6
        inputArray(106, 6) = 47
        inputArray(106, 7) = 37

        inputArray(107, 1) = 35
        inputArray(107, 2) = 13
        inputArray(107, 3) = 33
        inputArray(107, 4) = 31
        inputArray(107, 5) = 8
        inputArray(107, 6) = 41
        inputArray(107, 7) = 47

        inputArray(108, 1) = 43
        inputArray(108, 2) = 4
        inputArray(108, 3) = 27
        inputArray(108, 4) = 42
        inputArray(108, 5) = 13
        inputArray(108, 6) = 30
        inputArray(108, 7) = 5

        inputArray(109, 1) = 35
        inputArray(109, 2) = 3
        inputArray(109, 3) = 40
        inputArray(109, 4) = 7
        inputArray(109, 5) = 33
        inputArray(109, 6) = 34
        inputArray(109, 7) = 16

        inputArray(110, 1) = 38
        inputArray(110, 2) = 11
        inputArray(110, 3) = 15
        inputArray(110, 4) = 47
        inputArray(110, 5) = 12
        inputArray(110, 6) = 26
        inputArray(110, 7) = 25

        inputArray(111, 1) = 4
        inputArray(111, 2) = 24
        inputArray(111, 3) = 27
        inputArray(111, 4) = 12
        inputArray(111, 5) = 39
        inputArray(111, 6) = 22
        inputArray(111, 7) = 18

        inputArray(112, 1) = 41
        inputArray(112, 2) = 30
        inputArray(112, 3) = 25
        inputArray(112, 4) = 38
        inputArray(112, 5) = 39
        inputArray(112, 6) = 6
        inputArray(112, 7) = 5

        ' To add an entry 115, seven new lines with first index 115 go after the last block. Every
        ' caller's array must first get a first-dimension upper bound of at least 115. Otherwise
        ' the exception comes only after all 114 existing rows have been written.
        inputArray(113, 1) = 17
        inputArray(113, 2) = 44
        inputArray(113, 3) = 27
        inputArray(113, 4) = 25
        inputArray(113, 5) = 28
        inputArray(113, 6) = 9
        inputArray(113, 7) = 13

        ' Row 114 is the last row written, so the first dimension needs an upper bound of at least
        ' 114. If a caller loops over the rows using the array's own upper bound, any rows after
        ' 114 were not set by this method.
        inputArray(114, 1) = 4
        ' The method returns no value and no flag. When it returns normally, all 798 cells in rows
        ' 1 to 114 and columns 1 to 7 are set, so a caller knows the load completed only because
        ' no exception was thrown.
        inputArray(114, 2) = 30
        inputArray(114, 3) = 40
        inputArray(114, 4) = 33
        inputArray(114, 5) = 31
        inputArray(114, 6) = 11
        inputArray(114, 7) = 9

    End Sub

End Class
