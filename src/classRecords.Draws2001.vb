Partial Public Class classRecords
    ''' <summary>
    ''' Fills rows 1 to 110 of a two-dimensional table, seven numbers per row, one row per past
    ''' draw. The caller must pass an array of rank 2 whose upper bounds are at least 110 and 7, and
    ''' whose element type accepts an Integer. An array of any other rank fails on the first store
    ''' below.
    ''' </summary>
    Public Sub loadpass2001(ByRef inputarray As Array)

        ' The numbers within a row are not in ascending order (this row runs 20, 44, 45, 38, 35,
        ' 13, 5). Any count, match or range check on a row has to scan all seven columns rather
        ' than rely on position.
        inputarray(1, 1) = 20
        ' Only indexes 1 through 110 in the first dimension and 1 through 7 in the second are ever
        ' written. An array declared with upper bounds 110 and 7 therefore keeps row 0 and column
        ' 0 at whatever they held before, which for a new array is the element type's default. A
        ' loop that starts at index 0 will read those untouched cells alongside the draws.
        inputarray(1, 2) = 44
        inputarray(1, 3) = 45
        inputarray(1, 4) = 38
        inputarray(1, 5) = 35
        inputarray(1, 6) = 13
        inputarray(1, 7) = 5

        ' No store here reads any other cell, so each row stands on its own. Correcting one value
        ' changes nothing else in this method. Calling the method a second time simply writes the
        ' same 770 values again over rows 1 to 110.
        inputarray(2, 1) = 37
        inputarray(2, 2) = 6
        inputarray(2, 3) = 16
        inputarray(2, 4) = 19
        inputarray(2, 5) = 18
        inputarray(2, 6) = 29
        inputarray(2, 7) = 25

        ' The parameter is typed as System.Array, so each indexed store is resolved at run time
        ' through late binding rather than checked when compiling. A wrong rank, a bound that is
        ' too small or an element type that rejects the value shows up only as an exception at the
        ' exact store that hits it. Every store made before that one stays in the caller's array.
        inputarray(3, 1) = 2
        inputarray(3, 2) = 35
        inputarray(3, 3) = 26
        inputarray(3, 4) = 9
        inputarray(3, 5) = 14
        inputarray(3, 6) = 39
        inputarray(3, 7) = 11

        ' As a worked case of that partial fill, an array whose second dimension stops at 6 fails
        ' at the store into (1, 7), after only six cells of row 1 are written. An array whose
        ' first upper bound is 50 takes rows 1 to 50 in full and then fails at the store into (51,
        ' 1).
        inputarray(4, 1) = 24
        inputarray(4, 2) = 8
        inputarray(4, 3) = 3
        inputarray(4, 4) = 11
        inputarray(4, 5) = 41
        inputarray(4, 6) = 14
        inputarray(4, 7) = 30

        ' A row sum is a plain addition of the seven cells: row 5 gives 30 + 5 + 43 + 12 + 15 + 44
        ' + 19 = 168, and row 1 gives 200. No value here exceeds 47, so no single row can sum past
        ' 7 × 47 = 329. An Integer accumulator has ample room even when all 110 rows are added
        ' together.
        inputarray(5, 1) = 30
        inputarray(5, 2) = 5
        inputarray(5, 3) = 43
        inputarray(5, 4) = 12
        inputarray(5, 5) = 15
        inputarray(5, 6) = 44
        inputarray(5, 7) = 19

        inputarray(6, 1) = 35
        inputarray(6, 2) = 43
        inputarray(6, 3) = 10
        inputarray(6, 4) = 45
        inputarray(6, 5) = 46
        inputarray(6, 6) = 20
        inputarray(6, 7) = 28

        ' If the caller passes Nothing, the first store fails and no cell is written. The ByRef
        ' parameter is never reassigned here, so after a normal return the caller's variable still
        ' refers to the same array it passed in, now filled.
        inputarray(7, 1) = 22
        inputarray(7, 2) = 42
        inputarray(7, 3) = 37
        inputarray(7, 4) = 4
        inputarray(7, 5) = 45
        inputarray(7, 6) = 21
        inputarray(7, 7) = 9

        ' Every value written in this method lies between 1 and 47, and this row is the first to
        ' hold 47, in column 6. A tally array indexed directly by value therefore needs an upper
        ' bound of at least 47. No value stored here would land in its slot 0.
        inputarray(8, 1) = 27
        inputarray(8, 2) = 43
        inputarray(8, 3) = 38
        inputarray(8, 4) = 4
        inputarray(8, 5) = 42
        inputarray(8, 6) = 47
        inputarray(8, 7) = 19

        inputarray(9, 1) = 30
        inputarray(9, 2) = 24
        inputarray(9, 3) = 11
        inputarray(9, 4) = 34
        inputarray(9, 5) = 37
        inputarray(9, 6) = 18
        inputarray(9, 7) = 23

        ' Neighbouring numbers can sit in any columns. Here 45 and 46 happen to be in columns 5
        ' and 6, while 28 and 29 are split by the 8 in column 2. A check for consecutive numbers
        ' has to compare values, for example on a sorted copy of the row, rather than look at
        ' adjacent columns.
        inputarray(10, 1) = 28
        inputarray(10, 2) = 8
        inputarray(10, 3) = 29
        inputarray(10, 4) = 47
        inputarray(10, 5) = 45
        inputarray(10, 6) = 46
        inputarray(10, 7) = 13

        inputarray(11, 1) = 36
        inputarray(11, 2) = 12
        inputarray(11, 3) = 13
        inputarray(11, 4) = 42
        inputarray(11, 5) = 17
        inputarray(11, 6) = 7
        inputarray(11, 7) = 27

        inputarray(12, 1) = 14
        inputarray(12, 2) = 9
        inputarray(12, 3) = 43
        inputarray(12, 4) = 22
        inputarray(12, 5) = 29
        inputarray(12, 6) = 12
        inputarray(12, 7) = 8

        ' This is the first row to hold the low end of the range, 1, and it sits in column 7. Rows
        ' 1 to 12 contain no 1 at all.
        inputarray(13, 1) = 32
        inputarray(13, 2) = 23
        inputarray(13, 3) = 21
        inputarray(13, 4) = 18
        inputarray(13, 5) = 28
        inputarray(13, 6) = 30
        inputarray(13, 7) = 1

        ' The overlap between two draws is the size of the intersection of their value sets. Row
        ' 14 against row 1 shares 44, 20 and 5, which is three numbers. None of the three sits in
        ' the same column in both rows: 44 is in column 2 of row 1 and column 1 here.
        inputarray(14, 1) = 44
        inputarray(14, 2) = 20
        inputarray(14, 3) = 18
        inputarray(14, 4) = 5
        inputarray(14, 5) = 9
        inputarray(14, 6) = 41
        inputarray(14, 7) = 14

        ' For an odd and even split, row 15 holds three odd values (11, 29, 47) and four even ones
        ' (46, 2, 16, 40). Its sum is 11 + 46 + 2 + 16 + 40 + 29 + 47 = 191.
        inputarray(15, 1) = 11
        inputarray(15, 2) = 46
        inputarray(15, 3) = 2
        inputarray(15, 4) = 16
        inputarray(15, 5) = 40
        inputarray(15, 6) = 29
        inputarray(15, 7) = 47

        ' The same number can recur across draws. Rows 16 and 17 both start with 1 and both end
        ' with 34, so per-number tallies should expect repeats between rows.
        inputarray(16, 1) = 1
        inputarray(16, 2) = 47
        inputarray(16, 3) = 10
        inputarray(16, 4) = 24
        inputarray(16, 5) = 25
        inputarray(16, 6) = 43
        inputarray(16, 7) = 34

        inputarray(17, 1) = 1
        inputarray(17, 2) = 37
        inputarray(17, 3) = 18
        inputarray(17, 4) = 40
        inputarray(17, 5) = 39
        inputarray(17, 6) = 13
        inputarray(17, 7) = 34

        inputarray(18, 1) = 9
        inputarray(18, 2) = 35
        inputarray(18, 3) = 19
        inputarray(18, 4) = 20
        inputarray(18, 5) = 28
        inputarray(18, 6) = 29
        inputarray(18, 7) = 15

        ' Row 19 shares four numbers with row 1: 13, 38, 20 and 45. Only 13, 38 and 45 are needed
        ' to see that an overlap count must scan all seven columns of both rows, since their
        ' positions differ between the two draws.
        inputarray(19, 1) = 13
        inputarray(19, 2) = 37
        inputarray(19, 3) = 38
        inputarray(19, 4) = 8
        inputarray(19, 5) = 27
        inputarray(19, 6) = 20
        inputarray(19, 7) = 45

        inputarray(20, 1) = 42
        inputarray(20, 2) = 7
        inputarray(20, 3) = 19
        inputarray(20, 4) = 36
        inputarray(20, 5) = 26
        inputarray(20, 6) = 37
        inputarray(20, 7) = 33

        inputarray(21, 1) = 31
        inputarray(21, 2) = 9
        inputarray(21, 3) = 26
        inputarray(21, 4) = 3
        inputarray(21, 5) = 43
        inputarray(21, 6) = 8
        inputarray(21, 7) = 23

        inputarray(22, 1) = 18
        inputarray(22, 2) = 28
        inputarray(22, 3) = 47
        inputarray(22, 4) = 20
        inputarray(22, 5) = 11
        inputarray(22, 6) = 26
        inputarray(22, 7) = 10

        inputarray(23, 1) = 11
        inputarray(23, 2) = 44
        inputarray(23, 3) = 9
        inputarray(23, 4) = 30
        inputarray(23, 5) = 13
        inputarray(23, 6) = 23
        inputarray(23, 7) = 32

        ' Rows 23 and 24 are consecutive and share three numbers: 9, 13 and 32. A comparison of
        ' each draw with the one before it runs row r against row r - 1. It must start at row 2,
        ' because nothing below row 1 is written here.
        inputarray(24, 1) = 5
        inputarray(24, 2) = 9
        inputarray(24, 3) = 45
        inputarray(24, 4) = 39
        inputarray(24, 5) = 19
        inputarray(24, 6) = 32
        inputarray(24, 7) = 13

        inputarray(25, 1) = 21
        inputarray(25, 2) = 4
        inputarray(25, 3) = 45
        inputarray(25, 4) = 7
        inputarray(25, 5) = 11
        inputarray(25, 6) = 10
        inputarray(25, 7) = 38

        inputarray(26, 1) = 25
        inputarray(26, 2) = 41
        inputarray(26, 3) = 33
        inputarray(26, 4) = 27
        inputarray(26, 5) = 10
        inputarray(26, 6) = 7
        inputarray(26, 7) = 19

        ' Row 27 has no value below 14 and sums to 243. Row 71 further down has no value above 21
        ' and sums to 74. Together they give a quick range check for any per-row sum or spread
        ' code run over this table.
        inputarray(27, 1) = 37
        inputarray(27, 2) = 39
        inputarray(27, 3) = 14
        inputarray(27, 4) = 44
        inputarray(27, 5) = 36
        inputarray(27, 6) = 33
        inputarray(27, 7) = 40

        inputarray(28, 1) = 18
        inputarray(28, 2) = 3
        inputarray(28, 3) = 15
        inputarray(28, 4) = 23
        inputarray(28, 5) = 12
        inputarray(28, 6) = 34
        inputarray(28, 7) = 42

        inputarray(29, 1) = 27
        inputarray(29, 2) = 12
        inputarray(29, 3) = 36
        inputarray(29, 4) = 46
        inputarray(29, 5) = 15
        inputarray(29, 6) = 37
        inputarray(29, 7) = 22

        inputarray(30, 1) = 6
        inputarray(30, 2) = 39
        inputarray(30, 3) = 30
        inputarray(30, 4) = 28
        inputarray(30, 5) = 36
        inputarray(30, 6) = 4
        inputarray(30, 7) = 10

        inputarray(31, 1) = 46
        inputarray(31, 2) = 7
        inputarray(31, 3) = 18
        inputarray(31, 4) = 19
        inputarray(31, 5) = 5
        inputarray(31, 6) = 47
        inputarray(31, 7) = 43

        inputarray(32, 1) = 26
        inputarray(32, 2) = 18
        inputarray(32, 3) = 41
        inputarray(32, 4) = 27
        inputarray(32, 5) = 33
        inputarray(32, 6) = 14
        inputarray(32, 7) = 35

        inputarray(33, 1) = 21
        inputarray(33, 2) = 14
        inputarray(33, 3) = 36
        inputarray(33, 4) = 1
        inputarray(33, 5) = 42
        inputarray(33, 6) = 46
        inputarray(33, 7) = 26

        inputarray(34, 1) = 46
        inputarray(34, 2) = 25
        inputarray(34, 3) = 19
        inputarray(34, 4) = 8
        inputarray(34, 5) = 32
        inputarray(34, 6) = 41
        inputarray(34, 7) = 27

        inputarray(35, 1) = 28
        inputarray(35, 2) = 37
        inputarray(35, 3) = 41
        inputarray(35, 4) = 20
        inputarray(35, 5) = 3
        inputarray(35, 6) = 42
        inputarray(35, 7) = 9

        inputarray(36, 1) = 17
        inputarray(36, 2) = 37
        inputarray(36, 3) = 5
        inputarray(36, 4) = 3
        inputarray(36, 5) = 15
        inputarray(36, 6) = 34
        inputarray(36, 7) = 40

        inputarray(37, 1) = 29
        inputarray(37, 2) = 47
        inputarray(37, 3) = 1
        inputarray(37, 4) = 34
        inputarray(37, 5) = 13
        inputarray(37, 6) = 24
        inputarray(37, 7) = 20

        inputarray(38, 1) = 26
        inputarray(38, 2) = 14
        inputarray(38, 3) = 11
        inputarray(38, 4) = 39
        inputarray(38, 5) = 1
        inputarray(38, 6) = 46
        inputarray(38, 7) = 18

        inputarray(39, 1) = 11
        inputarray(39, 2) = 44
        inputarray(39, 3) = 10
        inputarray(39, 4) = 23
        inputarray(39, 5) = 39
        inputarray(39, 6) = 19
        inputarray(39, 7) = 17

        inputarray(40, 1) = 39
        inputarray(40, 2) = 10
        inputarray(40, 3) = 5
        inputarray(40, 4) = 18
        inputarray(40, 5) = 7
        inputarray(40, 6) = 12
        inputarray(40, 7) = 45

        inputarray(41, 1) = 41
        inputarray(41, 2) = 45
        inputarray(41, 3) = 6
        inputarray(41, 4) = 37
        inputarray(41, 5) = 36
        inputarray(41, 6) = 24
        inputarray(41, 7) = 9

        inputarray(42, 1) = 29
        inputarray(42, 2) = 12
        inputarray(42, 3) = 1
        inputarray(42, 4) = 40
        inputarray(42, 5) = 37
        inputarray(42, 6) = 13
        inputarray(42, 7) = 32

        inputarray(43, 1) = 31
        inputarray(43, 2) = 18
        inputarray(43, 3) = 10
        inputarray(43, 4) = 12
        inputarray(43, 5) = 37
        inputarray(43, 6) = 9
        inputarray(43, 7) = 14

        inputarray(44, 1) = 34
        inputarray(44, 2) = 25
        inputarray(44, 3) = 16
        inputarray(44, 4) = 4
        inputarray(44, 5) = 44
        inputarray(44, 6) = 19
        inputarray(44, 7) = 33

        ' The middle value of a draw is the fourth of seven after sorting. For this row, sorting
        ' 44, 32, 45, 19, 37, 8, 40 gives 8, 19, 32, 37, 40, 44, 45, so the middle value is 37,
        ' not the 19 stored in column 4.
        inputarray(45, 1) = 44
        inputarray(45, 2) = 32
        inputarray(45, 3) = 45
        inputarray(45, 4) = 19
        inputarray(45, 5) = 37
        inputarray(45, 6) = 8
        inputarray(45, 7) = 40

        inputarray(46, 1) = 2
        inputarray(46, 2) = 21
        inputarray(46, 3) = 26
        inputarray(46, 4) = 27
        inputarray(46, 5) = 14
        inputarray(46, 6) = 8
        inputarray(46, 7) = 24

        inputarray(47, 1) = 33
        inputarray(47, 2) = 35
        inputarray(47, 3) = 1
        inputarray(47, 4) = 45
        inputarray(47, 5) = 22
        inputarray(47, 6) = 20
        inputarray(47, 7) = 11

        inputarray(48, 1) = 1
        inputarray(48, 2) = 44
        inputarray(48, 3) = 33
        inputarray(48, 4) = 14
        inputarray(48, 5) = 8
        inputarray(48, 6) = 29
        inputarray(48, 7) = 5

        inputarray(49, 1) = 11
        inputarray(49, 2) = 45
        inputarray(49, 3) = 33
        inputarray(49, 4) = 36
        inputarray(49, 5) = 29
        inputarray(49, 6) = 23
        inputarray(49, 7) = 20

        inputarray(50, 1) = 24
        inputarray(50, 2) = 14
        inputarray(50, 3) = 39
        inputarray(50, 4) = 15
        inputarray(50, 5) = 19
        inputarray(50, 6) = 32
        inputarray(50, 7) = 47

        inputarray(51, 1) = 12
        inputarray(51, 2) = 38
        inputarray(51, 3) = 27
        inputarray(51, 4) = 16
        inputarray(51, 5) = 23
        inputarray(51, 6) = 35
        inputarray(51, 7) = 19

        inputarray(52, 1) = 11
        inputarray(52, 2) = 40
        inputarray(52, 3) = 28
        inputarray(52, 4) = 15
        inputarray(52, 5) = 29
        inputarray(52, 6) = 4
        inputarray(52, 7) = 16

        inputarray(53, 1) = 17
        inputarray(53, 2) = 40
        inputarray(53, 3) = 7
        inputarray(53, 4) = 26
        inputarray(53, 5) = 45
        inputarray(53, 6) = 21
        inputarray(53, 7) = 37

        inputarray(54, 1) = 4
        inputarray(54, 2) = 39
        inputarray(54, 3) = 20
        inputarray(54, 4) = 2
        inputarray(54, 5) = 21
        inputarray(54, 6) = 22
        inputarray(54, 7) = 27

        inputarray(55, 1) = 15
        inputarray(55, 2) = 33
        inputarray(55, 3) = 38
        inputarray(55, 4) = 41
        inputarray(55, 5) = 31
        inputarray(55, 6) = 9
        inputarray(55, 7) = 44

        inputarray(56, 1) = 45
        inputarray(56, 2) = 2
        inputarray(56, 3) = 24
        inputarray(56, 4) = 35
        inputarray(56, 5) = 32
        inputarray(56, 6) = 25
        inputarray(56, 7) = 1

        inputarray(57, 1) = 2
        inputarray(57, 2) = 21
        inputarray(57, 3) = 1
        inputarray(57, 4) = 13
        inputarray(57, 5) = 14
        inputarray(57, 6) = 47
        inputarray(57, 7) = 42

        inputarray(58, 1) = 33
        inputarray(58, 2) = 28
        inputarray(58, 3) = 35
        inputarray(58, 4) = 46
        inputarray(58, 5) = 9
        inputarray(58, 6) = 26
        inputarray(58, 7) = 32

        inputarray(59, 1) = 41
        inputarray(59, 2) = 23
        inputarray(59, 3) = 30
        inputarray(59, 4) = 5
        inputarray(59, 5) = 9
        inputarray(59, 6) = 1
        inputarray(59, 7) = 4

        inputarray(60, 1) = 33
        inputarray(60, 2) = 34
        inputarray(60, 3) = 45
        inputarray(60, 4) = 12
        inputarray(60, 5) = 24
        inputarray(60, 6) = 3
        inputarray(60, 7) = 40

        inputarray(61, 1) = 21
        inputarray(61, 2) = 16
        inputarray(61, 3) = 25
        inputarray(61, 4) = 32
        inputarray(61, 5) = 9
        inputarray(61, 6) = 33
        inputarray(61, 7) = 38

        inputarray(62, 1) = 27
        inputarray(62, 2) = 21
        inputarray(62, 3) = 6
        inputarray(62, 4) = 4
        inputarray(62, 5) = 25
        inputarray(62, 6) = 5
        inputarray(62, 7) = 16

        inputarray(63, 1) = 33
        inputarray(63, 2) = 25
        inputarray(63, 3) = 37
        inputarray(63, 4) = 13
        inputarray(63, 5) = 21
        inputarray(63, 6) = 32
        inputarray(63, 7) = 20

        inputarray(64, 1) = 20
        inputarray(64, 2) = 46
        inputarray(64, 3) = 2
        inputarray(64, 4) = 32
        inputarray(64, 5) = 17
        inputarray(64, 6) = 8
        inputarray(64, 7) = 15

        ' Rows 64 and 65 share 20 and 15. The 15 is in column 7 of both rows, but the 20 is in
        ' column 1 of row 64 and column 6 here. A match that only compares equal columns would
        ' find one shared number and miss the other.
        inputarray(65, 1) = 38
        inputarray(65, 2) = 28
        inputarray(65, 3) = 5
        inputarray(65, 4) = 31
        inputarray(65, 5) = 16
        inputarray(65, 6) = 20
        inputarray(65, 7) = 15

        inputarray(66, 1) = 8
        inputarray(66, 2) = 3
        inputarray(66, 3) = 35
        inputarray(66, 4) = 12
        inputarray(66, 5) = 10
        inputarray(66, 6) = 37
        inputarray(66, 7) = 2

        inputarray(67, 1) = 45
        inputarray(67, 2) = 28
        inputarray(67, 3) = 46
        inputarray(67, 4) = 9
        inputarray(67, 5) = 2
        inputarray(67, 6) = 14
        inputarray(67, 7) = 15

        inputarray(68, 1) = 27
        inputarray(68, 2) = 36
        inputarray(68, 3) = 18
        inputarray(68, 4) = 28
        inputarray(68, 5) = 24
        inputarray(68, 6) = 32
        inputarray(68, 7) = 39

        inputarray(69, 1) = 47
        inputarray(69, 2) = 1
        inputarray(69, 3) = 16
        inputarray(69, 4) = 14
        inputarray(69, 5) = 7
        inputarray(69, 6) = 18
        inputarray(69, 7) = 40

        inputarray(70, 1) = 29
        inputarray(70, 2) = 44
        inputarray(70, 3) = 10
        inputarray(70, 4) = 28
        inputarray(70, 5) = 2
        inputarray(70, 6) = 21
        inputarray(70, 7) = 30

        ' All seven values in this row are 21 or lower (2, 8, 11, 15, 21, 10, 7), so its sum is
        ' only 74.
        inputarray(71, 1) = 2
        inputarray(71, 2) = 8
        inputarray(71, 3) = 11
        inputarray(71, 4) = 15
        inputarray(71, 5) = 21
        inputarray(71, 6) = 10
        inputarray(71, 7) = 7

        inputarray(72, 1) = 7
        inputarray(72, 2) = 21
        inputarray(72, 3) = 24
        inputarray(72, 4) = 20
        inputarray(72, 5) = 34
        inputarray(72, 6) = 22
        inputarray(72, 7) = 19

        inputarray(73, 1) = 4
        inputarray(73, 2) = 31
        inputarray(73, 3) = 37
        inputarray(73, 4) = 32
        inputarray(73, 5) = 40
        inputarray(73, 6) = 18
        inputarray(73, 7) = 15

        inputarray(74, 1) = 1
        inputarray(74, 2) = 27
        inputarray(74, 3) = 14
        inputarray(74, 4) = 13
        inputarray(74, 5) = 10
        inputarray(74, 6) = 35
        inputarray(74, 7) = 2

        inputarray(75, 1) = 34
        inputarray(75, 2) = 12
        inputarray(75, 3) = 8
        inputarray(75, 4) = 1
        inputarray(75, 5) = 29
        inputarray(75, 6) = 4
        inputarray(75, 7) = 18

        inputarray(76, 1) = 28
        inputarray(76, 2) = 45
        inputarray(76, 3) = 5
        inputarray(76, 4) = 31
        inputarray(76, 5) = 18
        inputarray(76, 6) = 37
        inputarray(76, 7) = 36

        inputarray(77, 1) = 13
        inputarray(77, 2) = 2
        inputarray(77, 3) = 6
        inputarray(77, 4) = 22
        inputarray(77, 5) = 7
        inputarray(77, 6) = 26
        inputarray(77, 7) = 35

        inputarray(78, 1) = 39
        inputarray(78, 2) = 33
        inputarray(78, 3) = 21
        inputarray(78, 4) = 16
        inputarray(78, 5) = 46
        inputarray(78, 6) = 28
        inputarray(78, 7) = 3

        inputarray(79, 1) = 17
        inputarray(79, 2) = 14
        inputarray(79, 3) = 36
        inputarray(79, 4) = 4
        inputarray(79, 5) = 47
        inputarray(79, 6) = 38
        inputarray(79, 7) = 42

        inputarray(80, 1) = 23
        inputarray(80, 2) = 9
        inputarray(80, 3) = 8
        inputarray(80, 4) = 15
        inputarray(80, 5) = 27
        inputarray(80, 6) = 34
        inputarray(80, 7) = 36

        inputarray(81, 1) = 44
        inputarray(81, 2) = 15
        inputarray(81, 3) = 13
        inputarray(81, 4) = 24
        inputarray(81, 5) = 6
        inputarray(81, 6) = 34
        inputarray(81, 7) = 31

        inputarray(82, 1) = 37
        inputarray(82, 2) = 33
        inputarray(82, 3) = 9
        inputarray(82, 4) = 8
        inputarray(82, 5) = 36
        inputarray(82, 6) = 7
        inputarray(82, 7) = 12

        inputarray(83, 1) = 29
        inputarray(83, 2) = 19
        inputarray(83, 3) = 14
        inputarray(83, 4) = 12
        inputarray(83, 5) = 6
        inputarray(83, 6) = 21
        inputarray(83, 7) = 45

        inputarray(84, 1) = 29
        inputarray(84, 2) = 20
        inputarray(84, 3) = 27
        inputarray(84, 4) = 7
        inputarray(84, 5) = 32
        inputarray(84, 6) = 44
        inputarray(84, 7) = 33

        inputarray(85, 1) = 40
        inputarray(85, 2) = 36
        inputarray(85, 3) = 18
        inputarray(85, 4) = 43
        inputarray(85, 5) = 7
        inputarray(85, 6) = 27
        inputarray(85, 7) = 28

        inputarray(86, 1) = 36
        inputarray(86, 2) = 33
        inputarray(86, 3) = 2
        inputarray(86, 4) = 30
        inputarray(86, 5) = 12
        inputarray(86, 6) = 3
        inputarray(86, 7) = 7

        inputarray(87, 1) = 2
        inputarray(87, 2) = 45
        inputarray(87, 3) = 20
        inputarray(87, 4) = 39
        inputarray(87, 5) = 35
        inputarray(87, 6) = 31
        inputarray(87, 7) = 24

        inputarray(88, 1) = 34
        inputarray(88, 2) = 21
        inputarray(88, 3) = 30
        inputarray(88, 4) = 29
        inputarray(88, 5) = 39
        inputarray(88, 6) = 28
        inputarray(88, 7) = 40

        inputarray(89, 1) = 6
        inputarray(89, 2) = 2
        inputarray(89, 3) = 1
        inputarray(89, 4) = 32
        inputarray(89, 5) = 34
        inputarray(89, 6) = 42
        inputarray(89, 7) = 41

        inputarray(90, 1) = 39
        inputarray(90, 2) = 20
        inputarray(90, 3) = 9
        inputarray(90, 4) = 21
        inputarray(90, 5) = 43
        inputarray(90, 6) = 7
        inputarray(90, 7) = 34

        inputarray(91, 1) = 6
        inputarray(91, 2) = 21
        inputarray(91, 3) = 32
        inputarray(91, 4) = 20
        inputarray(91, 5) = 38
        inputarray(91, 6) = 41
        inputarray(91, 7) = 33

        ' Rows 89, 91 and 92 all hold 6 in column 1, and rows 83 and 84 both hold 29 there. A
        ' repeated value in one column is ordinary data here. Rows 91 and 92 also share 21, once
        ' in column 2 and once in column 4, yet they are different draws. Any test for a
        ' duplicated draw has to compare all seven values as a set.
        inputarray(92, 1) = 6
        inputarray(92, 2) = 46
        inputarray(92, 3) = 7
        inputarray(92, 4) = 21
        inputarray(92, 5) = 13
        inputarray(92, 6) = 16
        inputarray(92, 7) = 17

        inputarray(93, 1) = 4
        inputarray(93, 2) = 31
        inputarray(93, 3) = 19
        inputarray(93, 4) = 32
        inputarray(93, 5) = 43
        inputarray(93, 6) = 41
        inputarray(93, 7) = 30

        inputarray(94, 1) = 38
        inputarray(94, 2) = 22
        inputarray(94, 3) = 28
        inputarray(94, 4) = 18
        inputarray(94, 5) = 32
        inputarray(94, 6) = 12
        inputarray(94, 7) = 29

        inputarray(95, 1) = 25
        inputarray(95, 2) = 41
        inputarray(95, 3) = 40
        inputarray(95, 4) = 12
        inputarray(95, 5) = 29
        inputarray(95, 6) = 20
        inputarray(95, 7) = 11

        inputarray(96, 1) = 12
        inputarray(96, 2) = 6
        inputarray(96, 3) = 3
        inputarray(96, 4) = 18
        inputarray(96, 5) = 27
        inputarray(96, 6) = 30
        inputarray(96, 7) = 38

        ' This row holds the run 1, 2, 3 in columns 4, 7 and 2. It also holds 37 and 38 in columns
        ' 5 and 3. A run of consecutive numbers is visible only after the row's values are put in
        ' order.
        inputarray(97, 1) = 9
        inputarray(97, 2) = 3
        inputarray(97, 3) = 38
        inputarray(97, 4) = 1
        inputarray(97, 5) = 37
        inputarray(97, 6) = 42
        inputarray(97, 7) = 2

        inputarray(98, 1) = 31
        inputarray(98, 2) = 38
        inputarray(98, 3) = 10
        inputarray(98, 4) = 41
        inputarray(98, 5) = 21
        inputarray(98, 6) = 29
        inputarray(98, 7) = 26

        inputarray(99, 1) = 17
        inputarray(99, 2) = 46
        inputarray(99, 3) = 32
        inputarray(99, 4) = 31
        inputarray(99, 5) = 9
        inputarray(99, 6) = 37
        inputarray(99, 7) = 27

        inputarray(100, 1) = 3
        inputarray(100, 2) = 24
        inputarray(100, 3) = 43
        inputarray(100, 4) = 34
        inputarray(100, 5) = 18
        inputarray(100, 6) = 12
        inputarray(100, 7) = 41

        inputarray(101, 1) = 13
        inputarray(101, 2) = 23
        inputarray(101, 3) = 33
        inputarray(101, 4) = 38
        inputarray(101, 5) = 1
        inputarray(101, 6) = 20
        inputarray(101, 7) = 3

        inputarray(102, 1) = 35
        inputarray(102, 2) = 37
        inputarray(102, 3) = 44
        inputarray(102, 4) = 30
        inputarray(102, 5) = 2
        inputarray(102, 6) = 8
        inputarray(102, 7) = 1

        ' Rows 102 and 103 share 44, 30 and 37. Row 101 just before them shares only 1 with row
        ' 102.
        inputarray(103, 1) = 44
        inputarray(103, 2) = 30
        inputarray(103, 3) = 41
        inputarray(103, 4) = 3
        inputarray(103, 5) = 40
        inputarray(103, 6) = 37
        inputarray(103, 7) = 19

        inputarray(104, 1) = 32
        inputarray(104, 2) = 2
        inputarray(104, 3) = 15
        inputarray(104, 4) = 41
        inputarray(104, 5) = 11
        inputarray(104, 6) = 33
        inputarray(104, 7) = 40

        inputarray(105, 1) = 35
        inputarray(105, 2) = 39
        inputarray(105, 3) = 11
        inputarray(105, 4) = 16
        inputarray(105, 5) = 38
        inputarray(105, 6) = 32
        inputarray(105, 7) = 12

        inputarray(106, 1) = 20
        inputarray(106, 2) = 29
        inputarray(106, 3) = 21
        inputarray(106, 4) = 32
        inputarray(106, 5) = 12
        inputarray(106, 6) = 47
        inputarray(106, 7) = 9

        inputarray(107, 1) = 36
        inputarray(107, 2) = 9
        inputarray(107, 3) = 16
        inputarray(107, 4) = 14
        inputarray(107, 5) = 41
        inputarray(107, 6) = 3
        inputarray(107, 7) = 43

        inputarray(108, 1) = 36
        inputarray(108, 2) = 29
        inputarray(108, 3) = 30
        inputarray(108, 4) = 19
        inputarray(108, 5) = 6
        inputarray(108, 6) = 10
        inputarray(108, 7) = 1

        ' Rows 109 and 110 share no number at all, so an overlap count between them comes out as
        ' zero. Code that divides by an overlap count must handle that case.
        inputarray(109, 1) = 32
        inputarray(109, 2) = 43
        inputarray(109, 3) = 13
        inputarray(109, 4) = 26
        inputarray(109, 5) = 27
        inputarray(109, 6) = 40
        inputarray(109, 7) = 41

        ' This is the last row written. The history holds 110 draws, and anything the caller
        ' stored past row 110 is left alone.
        inputarray(110, 1) = 3
        inputarray(110, 2) = 46
        inputarray(110, 3) = 21
        inputarray(110, 4) = 33
        inputarray(110, 5) = 25
        inputarray(110, 6) = 2
        ' This store into column 7 of row 110 is the method's last action. It returns no value and
        ' no row count. A caller that loops over the draws has to use the same bound of 110 rather
        ' than the array's own upper bound, which may be larger and leave further rows holding
        ' older contents.
        inputarray(110, 7) = 7

    End Sub

End Class
