Partial Public Class classRecords


#Region " 2002 "
    ''' <summary>
    ''' Fills draws 1 to 113 of the year into the caller's two-dimensional array, seven numbers per
    ''' draw, one draw per row.
    ''' </summary>
    Public Sub loadPass2002(ByRef inputArray As System.Array)

        ' The smallest value stored is 1 and none is 0. In a numeric array, a cell still at its
        ' default of zero was therefore not filled by this method.
        inputArray(1, 1) = 14
        ' System.Array has no default indexed property, so each store like this one is resolved at
        ' run time by Visual Basic late binding. That only compiles with Option Strict Off, and an
        ' array of the wrong rank or shape is caught only when a store runs, not at compile time.
        inputArray(1, 2) = 21
        inputArray(1, 3) = 11
        inputArray(1, 4) = 18
        inputArray(1, 5) = 3
        inputArray(1, 6) = 13
        inputArray(1, 7) = 22

        ' Each row is written as a separate block of seven stores, and no row depends on another.
        ' Rows can be corrected one by one without touching the rest, but each row must keep all
        ' seven columns.
        inputArray(2, 1) = 21
        ' The method never assigns a new array to the parameter, so ByRef changes nothing visible
        ' here; every store lands in the array object the caller passed in. The caller must create
        ' that array before the call, because a Nothing argument makes the very first store fail.
        inputArray(2, 2) = 36
        inputArray(2, 3) = 12
        inputArray(2, 4) = 43
        inputArray(2, 5) = 17
        inputArray(2, 6) = 35
        inputArray(2, 7) = 14


        ' The blank lines between some stores carry no meaning. Column 1 of this row belongs to
        ' the same draw as columns 2 to 7 below it.
        inputArray(3, 1) = 40

        ' Both indices start at 1 and no store uses index 0. In a zero-based array, row 0 and
        ' column 0 keep their defaults, so loops that read the draws should start at 1; a loop
        ' starting at 0 would count a phantom draw of default values.
        inputArray(3, 2) = 10
        inputArray(3, 3) = 32
        inputArray(3, 4) = 28
        inputArray(3, 5) = 42
        inputArray(3, 6) = 21
        inputArray(3, 7) = 45


        ' The array needs upper bounds of at least 113 and 7. For example, Dim a(113, 7) As
        ' Integer takes every store. Dim a(112, 7) throws on the first store of row 113, after 112
        ' rows are already written, and nothing undoes those earlier rows.
        inputArray(4, 1) = 35

        inputArray(4, 2) = 4
        inputArray(4, 3) = 27
        inputArray(4, 4) = 11
        inputArray(4, 5) = 13
        inputArray(4, 6) = 29
        inputArray(4, 7) = 42

        ' Within a row the numbers are not in ascending order: this row reads 14, 31, 16, 43, 42,
        ' 36, 39. Code that needs sorted numbers should sort a copy. Sorting in place would move
        ' values between columns for any caller that relies on positions.
        inputArray(5, 1) = 14
        inputArray(5, 2) = 31
        inputArray(5, 3) = 16
        inputArray(5, 4) = 43
        inputArray(5, 5) = 42
        inputArray(5, 6) = 36
        inputArray(5, 7) = 39

        inputArray(6, 1) = 26
        inputArray(6, 2) = 9
        inputArray(6, 3) = 34
        inputArray(6, 4) = 31
        inputArray(6, 5) = 6
        inputArray(6, 6) = 44
        inputArray(6, 7) = 37

        inputArray(7, 1) = 45
        inputArray(7, 2) = 16
        inputArray(7, 3) = 1
        inputArray(7, 4) = 13
        inputArray(7, 5) = 28
        inputArray(7, 6) = 38
        inputArray(7, 7) = 17

        ' Worked example of a row total: 21 + 29 + 12 + 33 + 9 + 31 + 47 gives 182 for this draw.
        ' Any change to one of these seven stores changes such a total, so edit a single cell, not
        ' the whole row.
        inputArray(8, 1) = 21
        inputArray(8, 2) = 29
        inputArray(8, 3) = 12
        inputArray(8, 4) = 33
        inputArray(8, 5) = 9
        inputArray(8, 6) = 31
        inputArray(8, 7) = 47

        inputArray(9, 1) = 27

        inputArray(9, 2) = 39
        inputArray(9, 3) = 30
        inputArray(9, 4) = 2
        inputArray(9, 5) = 44
        inputArray(9, 6) = 23
        inputArray(9, 7) = 26

        inputArray(10, 1) = 45

        inputArray(10, 2) = 18
        inputArray(10, 3) = 9
        inputArray(10, 4) = 1
        inputArray(10, 5) = 38
        inputArray(10, 6) = 21
        inputArray(10, 7) = 35

        ' Calling the method twice writes the same values to the same cells, so a repeated load
        ' leaves rows 1 to 113 unchanged. Cells outside rows 1 to 113 or columns 1 to 7 are not
        ' touched, so data left there from earlier use is kept.
        inputArray(11, 1) = 44

        inputArray(11, 2) = 37
        inputArray(11, 3) = 45
        inputArray(11, 4) = 27
        inputArray(11, 5) = 12
        inputArray(11, 6) = 15
        inputArray(11, 7) = 33

        inputArray(12, 1) = 47

        inputArray(12, 2) = 32
        inputArray(12, 3) = 1
        inputArray(12, 4) = 6
        inputArray(12, 5) = 17
        inputArray(12, 6) = 8
        inputArray(12, 7) = 40

        inputArray(13, 1) = 8

        inputArray(13, 2) = 19
        inputArray(13, 3) = 1
        inputArray(13, 4) = 30
        inputArray(13, 5) = 37
        inputArray(13, 6) = 7
        inputArray(13, 7) = 16

        ' The value 1 turns up in different columns: column 3 of row 13 and column 7 of this row.
        ' A search for one number in a draw has to scan all seven columns, not a single fixed one.
        inputArray(14, 1) = 15

        inputArray(14, 2) = 32
        inputArray(14, 3) = 11
        inputArray(14, 4) = 31
        inputArray(14, 5) = 43
        inputArray(14, 6) = 33
        inputArray(14, 7) = 1

        inputArray(15, 1) = 18

        inputArray(15, 2) = 41
        inputArray(15, 3) = 22
        inputArray(15, 4) = 37
        inputArray(15, 5) = 29
        inputArray(15, 6) = 31
        inputArray(15, 7) = 13

        inputArray(16, 1) = 10

        inputArray(16, 2) = 38
        inputArray(16, 3) = 24
        inputArray(16, 4) = 8
        inputArray(16, 5) = 27
        inputArray(16, 6) = 17
        inputArray(16, 7) = 12

        inputArray(17, 1) = 15

        inputArray(17, 2) = 3
        inputArray(17, 3) = 7
        inputArray(17, 4) = 28
        inputArray(17, 5) = 19
        inputArray(17, 6) = 29
        inputArray(17, 7) = 1

        inputArray(18, 1) = 39

        inputArray(18, 2) = 36
        inputArray(18, 3) = 30
        inputArray(18, 4) = 41
        inputArray(18, 5) = 24
        inputArray(18, 6) = 37
        inputArray(18, 7) = 14

        ' For a minimum and maximum of a row, scan all seven cells: here the lowest value, 1, sits
        ' in column 5 and the highest, 40, in column 6. Neither end of the row marks the extremes.
        inputArray(19, 1) = 16

        inputArray(19, 2) = 33
        inputArray(19, 3) = 23
        inputArray(19, 4) = 8
        inputArray(19, 5) = 1
        inputArray(19, 6) = 40
        inputArray(19, 7) = 11

        inputArray(20, 1) = 21

        inputArray(20, 2) = 39
        inputArray(20, 3) = 8
        inputArray(20, 4) = 15
        inputArray(20, 5) = 45
        inputArray(20, 6) = 18
        inputArray(20, 7) = 28

        inputArray(21, 1) = 13

        inputArray(21, 2) = 33
        inputArray(21, 3) = 46
        inputArray(21, 4) = 19
        inputArray(21, 5) = 26
        inputArray(21, 6) = 38
        inputArray(21, 7) = 9

        inputArray(22, 1) = 34

        inputArray(22, 2) = 40
        inputArray(22, 3) = 2
        inputArray(22, 4) = 32
        inputArray(22, 5) = 39
        inputArray(22, 6) = 45
        inputArray(22, 7) = 20

        inputArray(23, 1) = 29

        inputArray(23, 2) = 14
        inputArray(23, 3) = 30
        inputArray(23, 4) = 7
        inputArray(23, 5) = 10
        inputArray(23, 6) = 21
        inputArray(23, 7) = 43

        ' Overlap between two draws is found by comparing values. Row 23 holds 29, 14, 30, 7, 10,
        ' 21, 43 and this row holds 21, 26, 46, 41, 7, 36, 13, so they share 7 and 21, two
        ' numbers, although no column matches.
        inputArray(24, 1) = 21

        inputArray(24, 2) = 26
        inputArray(24, 3) = 46
        inputArray(24, 4) = 41
        inputArray(24, 5) = 7
        inputArray(24, 6) = 36
        inputArray(24, 7) = 13

        inputArray(25, 1) = 37

        inputArray(25, 2) = 3
        inputArray(25, 3) = 24
        inputArray(25, 4) = 31
        inputArray(25, 5) = 6
        inputArray(25, 6) = 13
        inputArray(25, 7) = 27

        ' Rows 25 and 26 share three numbers: 37, 27 and 31. Only 37 is in the same column, column
        ' 1, in both rows. A column-by-column compare would count one match where a value compare
        ' counts three.
        inputArray(26, 1) = 37

        inputArray(26, 2) = 1
        inputArray(26, 3) = 10
        inputArray(26, 4) = 19
        inputArray(26, 5) = 27
        inputArray(26, 6) = 11
        inputArray(26, 7) = 31

        inputArray(27, 1) = 32

        inputArray(27, 2) = 24
        inputArray(27, 3) = 11
        inputArray(27, 4) = 17
        inputArray(27, 5) = 38
        inputArray(27, 6) = 18
        inputArray(27, 7) = 5

        inputArray(28, 1) = 45
        inputArray(28, 2) = 8
        inputArray(28, 3) = 2
        inputArray(28, 4) = 6
        inputArray(28, 5) = 44
        inputArray(28, 6) = 32
        inputArray(28, 7) = 4

        ' Example of an odd/even split for this row: 39, 1, 19 and 3 are odd and 12, 10 and 24 are
        ' even, which gives four odd and three even. The column order plays no part in such a
        ' count.
        inputArray(29, 1) = 39

        inputArray(29, 2) = 12
        inputArray(29, 3) = 1
        inputArray(29, 4) = 10
        inputArray(29, 5) = 24
        inputArray(29, 6) = 19
        inputArray(29, 7) = 3

        inputArray(30, 1) = 3

        inputArray(30, 2) = 45
        inputArray(30, 3) = 34
        inputArray(30, 4) = 21
        inputArray(30, 5) = 7
        inputArray(30, 6) = 16
        inputArray(30, 7) = 39

        inputArray(31, 1) = 31

        inputArray(31, 2) = 11
        inputArray(31, 3) = 22
        inputArray(31, 4) = 41
        inputArray(31, 5) = 34
        inputArray(31, 6) = 16
        inputArray(31, 7) = 35

        inputArray(32, 1) = 2

        inputArray(32, 2) = 22
        inputArray(32, 3) = 42
        inputArray(32, 4) = 29

        inputArray(32, 5) = 4
        inputArray(32, 6) = 13
        inputArray(32, 7) = 23

        ' The value 22 is stored in three rows in a row, in a different column each time: column 3
        ' of row 31, column 2 of row 32 and column 7 here. A run or streak check across draws must
        ' therefore look at every column of each row.
        inputArray(33, 1) = 15

        inputArray(33, 2) = 34
        inputArray(33, 3) = 42
        inputArray(33, 4) = 7
        inputArray(33, 5) = 26
        inputArray(33, 6) = 29
        inputArray(33, 7) = 22

        inputArray(34, 1) = 20
        inputArray(34, 2) = 36
        inputArray(34, 3) = 40

        inputArray(34, 4) = 26
        inputArray(34, 5) = 31
        inputArray(34, 6) = 10
        inputArray(34, 7) = 47

        inputArray(35, 1) = 3

        inputArray(35, 2) = 6
        inputArray(35, 3) = 37
        inputArray(35, 4) = 4
        inputArray(35, 5) = 5
        inputArray(35, 6) = 46
        inputArray(35, 7) = 9


        ' If the caller passes an Object array, cells this method skips hold Nothing rather than
        ' zero. In that case code that tests for unfilled cells must check for Nothing as well as
        ' for zero.
        inputArray(36, 1) = 44

        inputArray(36, 2) = 2
        inputArray(36, 3) = 5
        inputArray(36, 4) = 17
        inputArray(36, 5) = 9
        inputArray(36, 6) = 15
        inputArray(36, 7) = 39

        inputArray(37, 1) = 30

        inputArray(37, 2) = 2
        inputArray(37, 3) = 16
        inputArray(37, 4) = 40
        inputArray(37, 5) = 13
        inputArray(37, 6) = 39
        inputArray(37, 7) = 15

        inputArray(38, 1) = 38

        inputArray(38, 2) = 36
        inputArray(38, 3) = 3
        inputArray(38, 4) = 20
        inputArray(38, 5) = 30
        inputArray(38, 6) = 10
        inputArray(38, 7) = 40

        inputArray(39, 1) = 41

        inputArray(39, 2) = 14
        inputArray(39, 3) = 35
        inputArray(39, 4) = 44

        inputArray(39, 5) = 7
        inputArray(39, 6) = 45
        inputArray(39, 7) = 27

        inputArray(40, 1) = 31
        inputArray(40, 2) = 36
        inputArray(40, 3) = 12
        inputArray(40, 4) = 41
        inputArray(40, 5) = 9
        inputArray(40, 6) = 43
        inputArray(40, 7) = 28

        inputArray(41, 1) = 27

        inputArray(41, 2) = 14
        inputArray(41, 3) = 12
        inputArray(41, 4) = 25
        inputArray(41, 5) = 22
        inputArray(41, 6) = 40
        inputArray(41, 7) = 24

        ' This row and row 36 both start with 44 and 2, and both hold 15 in column 6. That makes
        ' three position-wise matches, an example where comparing by column and comparing by value
        ' give the same count.
        inputArray(42, 1) = 44
        inputArray(42, 2) = 2
        inputArray(42, 3) = 33
        inputArray(42, 4) = 35
        inputArray(42, 5) = 34
        inputArray(42, 6) = 15
        inputArray(42, 7) = 21

        inputArray(43, 1) = 8

        inputArray(43, 2) = 15
        inputArray(43, 3) = 41
        inputArray(43, 4) = 4
        inputArray(43, 5) = 24
        inputArray(43, 6) = 45
        inputArray(43, 7) = 28

        inputArray(44, 1) = 12

        inputArray(44, 2) = 3
        inputArray(44, 3) = 42
        inputArray(44, 4) = 32
        inputArray(44, 5) = 8
        inputArray(44, 6) = 13
        inputArray(44, 7) = 11

        inputArray(45, 1) = 43

        inputArray(45, 2) = 36
        inputArray(45, 3) = 29
        inputArray(45, 4) = 25
        inputArray(45, 5) = 7
        inputArray(45, 6) = 31
        inputArray(45, 7) = 34

        inputArray(46, 1) = 31

        inputArray(46, 2) = 13
        inputArray(46, 3) = 30
        inputArray(46, 4) = 1
        inputArray(46, 5) = 9
        inputArray(46, 6) = 47
        inputArray(46, 7) = 2

        inputArray(47, 1) = 32

        inputArray(47, 2) = 43
        inputArray(47, 3) = 36
        inputArray(47, 4) = 42
        inputArray(47, 5) = 41
        inputArray(47, 6) = 33
        inputArray(47, 7) = 17

        ' Row 47 ends in 17 and holds 32 in column 1, and this row holds both 17 and 32 in other
        ' columns. A number can repeat from one draw to the next in a different slot, so positions
        ' do not track numbers.
        inputArray(48, 1) = 29

        inputArray(48, 2) = 3
        inputArray(48, 3) = 17
        inputArray(48, 4) = 34
        inputArray(48, 5) = 6
        inputArray(48, 6) = 1
        inputArray(48, 7) = 32


        inputArray(49, 1) = 11

        inputArray(49, 2) = 12
        inputArray(49, 3) = 34
        inputArray(49, 4) = 35
        inputArray(49, 5) = 19
        inputArray(49, 6) = 39
        inputArray(49, 7) = 8

        inputArray(50, 1) = 29

        inputArray(50, 2) = 6
        inputArray(50, 3) = 12
        inputArray(50, 4) = 39
        inputArray(50, 5) = 32
        inputArray(50, 6) = 44
        inputArray(50, 7) = 24

        ' Example of a row spread: the largest value here is 41 in column 3 and the smallest is 5
        ' in column 4, so max minus min is 36. Both extremes sit in the middle of the row.
        inputArray(51, 1) = 35
        inputArray(51, 2) = 22
        inputArray(51, 3) = 41
        inputArray(51, 4) = 5
        inputArray(51, 5) = 13
        inputArray(51, 6) = 10
        inputArray(51, 7) = 34

        inputArray(52, 1) = 33

        inputArray(52, 2) = 36
        inputArray(52, 3) = 26
        inputArray(52, 4) = 4
        inputArray(52, 5) = 38
        inputArray(52, 6) = 31
        inputArray(52, 7) = 28

        inputArray(53, 1) = 5

        inputArray(53, 2) = 32
        inputArray(53, 3) = 34
        inputArray(53, 4) = 39
        ' This is one of the few cells holding 49, the largest value stored anywhere in the table.
        ' A count or frequency array indexed directly by drawn number needs an upper bound of at
        ' least 49.
        inputArray(53, 5) = 49
        inputArray(53, 6) = 38
        inputArray(53, 7) = 8

        inputArray(54, 1) = 21

        inputArray(54, 2) = 10
        inputArray(54, 3) = 33
        inputArray(54, 4) = 40
        inputArray(54, 5) = 20
        inputArray(54, 6) = 44
        inputArray(54, 7) = 34

        ' This row holds 48 in column 3, one below the top value. Values of 46 to 48 show up in
        ' several rows, so a histogram that stops short of the top range would silently drop them.
        inputArray(55, 1) = 10

        inputArray(55, 2) = 26
        inputArray(55, 3) = 48
        inputArray(55, 4) = 35
        inputArray(55, 5) = 20
        inputArray(55, 6) = 28
        inputArray(55, 7) = 13

        inputArray(56, 1) = 46

        inputArray(56, 2) = 14
        inputArray(56, 3) = 23
        inputArray(56, 4) = 19
        inputArray(56, 5) = 36
        inputArray(56, 6) = 44
        inputArray(56, 7) = 7

        inputArray(57, 1) = 9

        inputArray(57, 2) = 25
        inputArray(57, 3) = 38
        inputArray(57, 4) = 24
        inputArray(57, 5) = 27
        inputArray(57, 6) = 36
        inputArray(57, 7) = 41

        ' Rows 58 and 59 share three numbers. 29 is in column 1 of both, 28 moves from column 7 to
        ' column 3, and 20 moves from column 6 to column 7. Comparing the rows by value finds all
        ' three.
        inputArray(58, 1) = 29

        inputArray(58, 2) = 32
        inputArray(58, 3) = 14
        inputArray(58, 4) = 13
        inputArray(58, 5) = 7
        inputArray(58, 6) = 20
        inputArray(58, 7) = 28

        inputArray(59, 1) = 29

        inputArray(59, 2) = 24
        inputArray(59, 3) = 28
        inputArray(59, 4) = 22
        inputArray(59, 5) = 38
        inputArray(59, 6) = 11
        inputArray(59, 7) = 20

        inputArray(60, 1) = 33

        inputArray(60, 2) = 1
        inputArray(60, 3) = 44
        inputArray(60, 4) = 29
        inputArray(60, 5) = 11
        inputArray(60, 6) = 36
        inputArray(60, 7) = 37

        inputArray(61, 1) = 9

        inputArray(61, 2) = 44
        inputArray(61, 3) = 43
        inputArray(61, 4) = 25
        inputArray(61, 5) = 12
        inputArray(61, 6) = 31
        inputArray(61, 7) = 5

        inputArray(62, 1) = 5

        inputArray(62, 2) = 1
        inputArray(62, 3) = 39
        inputArray(62, 4) = 46
        inputArray(62, 5) = 6
        inputArray(62, 6) = 31
        inputArray(62, 7) = 44

        ' The value 1 appears in rows 60, 62 and this row, in column 2, column 2 and column 6
        ' respectively. Frequency counts for low numbers must include every column to reach the
        ' right totals.
        inputArray(63, 1) = 44

        inputArray(63, 2) = 32
        inputArray(63, 3) = 25
        inputArray(63, 4) = 23
        inputArray(63, 5) = 43
        inputArray(63, 6) = 1
        inputArray(63, 7) = 30

        inputArray(64, 1) = 26

        inputArray(64, 2) = 6
        inputArray(64, 3) = 27
        inputArray(64, 4) = 45
        inputArray(64, 5) = 22
        inputArray(64, 6) = 25
        inputArray(64, 7) = 36

        inputArray(65, 1) = 11

        inputArray(65, 2) = 3
        inputArray(65, 3) = 7
        inputArray(65, 4) = 28
        inputArray(65, 5) = 36
        inputArray(65, 6) = 22
        inputArray(65, 7) = 18

        inputArray(66, 1) = 28

        inputArray(66, 2) = 19
        inputArray(66, 3) = 9
        inputArray(66, 4) = 15
        inputArray(66, 5) = 11
        inputArray(66, 6) = 10
        inputArray(66, 7) = 37

        inputArray(67, 1) = 39

        inputArray(67, 2) = 5
        inputArray(67, 3) = 32
        inputArray(67, 4) = 10
        inputArray(67, 5) = 24
        ' Here 49 sits in column 6, and on other rows it appears in columns 1, 2, 3 and 5. High
        ' values are not confined to any one column.
        inputArray(67, 6) = 49
        inputArray(67, 7) = 1

        ' Worked total for a low row: 28 + 35 + 27 + 15 + 26 + 5 + 2 gives 138. Compare row 8,
        ' whose seven values add to 182; totals vary widely from draw to draw.
        inputArray(68, 1) = 28

        inputArray(68, 2) = 35
        inputArray(68, 3) = 27
        inputArray(68, 4) = 15
        inputArray(68, 5) = 26
        inputArray(68, 6) = 5
        inputArray(68, 7) = 2

        inputArray(69, 1) = 46

        inputArray(69, 2) = 28
        inputArray(69, 3) = 29
        inputArray(69, 4) = 31
        inputArray(69, 5) = 44
        inputArray(69, 6) = 5
        inputArray(69, 7) = 45

        ' Column 1 holds 49 here, so even the first column can hold the top value. A check that
        ' limits column 1 to a smaller range would reject this row.
        inputArray(70, 1) = 49

        inputArray(70, 2) = 26
        inputArray(70, 3) = 14
        inputArray(70, 4) = 7
        inputArray(70, 5) = 41
        inputArray(70, 6) = 32
        inputArray(70, 7) = 12

        inputArray(71, 1) = 25

        inputArray(71, 2) = 23
        inputArray(71, 3) = 40
        inputArray(71, 4) = 38
        inputArray(71, 5) = 4
        inputArray(71, 6) = 24
        inputArray(71, 7) = 37

        inputArray(72, 1) = 47

        inputArray(72, 2) = 10
        inputArray(72, 3) = 17
        inputArray(72, 4) = 43
        inputArray(72, 5) = 45
        inputArray(72, 6) = 36
        inputArray(72, 7) = 33

        inputArray(73, 1) = 26

        inputArray(73, 2) = 36
        inputArray(73, 3) = 2
        inputArray(73, 4) = 41
        inputArray(73, 5) = 6
        inputArray(73, 6) = 16
        inputArray(73, 7) = 8

        inputArray(74, 1) = 8

        inputArray(74, 2) = 25
        inputArray(74, 3) = 1
        inputArray(74, 4) = 3
        inputArray(74, 5) = 43
        inputArray(74, 6) = 46
        inputArray(74, 7) = 21

        inputArray(75, 1) = 19

        inputArray(75, 2) = 12
        inputArray(75, 3) = 23
        inputArray(75, 4) = 2
        inputArray(75, 5) = 49
        inputArray(75, 6) = 7
        inputArray(75, 7) = 4

        ' Every value in this row lies between 22 and 41, so a split into low (1 to 21) and high
        ' numbers puts none of the seven in the low group. An empty group is a valid result for
        ' such a count.
        inputArray(76, 1) = 24

        inputArray(76, 2) = 28
        inputArray(76, 3) = 22
        inputArray(76, 4) = 39
        inputArray(76, 5) = 36
        inputArray(76, 6) = 33
        inputArray(76, 7) = 41

        inputArray(77, 1) = 35
        inputArray(77, 2) = 3
        inputArray(77, 3) = 32
        inputArray(77, 4) = 7
        inputArray(77, 5) = 31
        inputArray(77, 6) = 47
        inputArray(77, 7) = 15

        inputArray(78, 1) = 4

        inputArray(78, 2) = 25
        inputArray(78, 3) = 31
        inputArray(78, 4) = 23
        inputArray(78, 5) = 44
        inputArray(78, 6) = 3
        inputArray(78, 7) = 35

        inputArray(79, 1) = 10

        inputArray(79, 2) = 46
        inputArray(79, 3) = 42
        inputArray(79, 4) = 43
        inputArray(79, 5) = 37
        inputArray(79, 6) = 40
        inputArray(79, 7) = 30

        inputArray(80, 1) = 47

        inputArray(80, 2) = 40
        inputArray(80, 3) = 22
        inputArray(80, 4) = 34
        inputArray(80, 5) = 41
        inputArray(80, 6) = 15
        inputArray(80, 7) = 10

        inputArray(81, 1) = 46

        inputArray(81, 2) = 16
        inputArray(81, 3) = 37
        inputArray(81, 4) = 22
        inputArray(81, 5) = 14
        inputArray(81, 6) = 8
        inputArray(81, 7) = 36

        inputArray(82, 1) = 23

        inputArray(82, 2) = 33
        inputArray(82, 3) = 11
        inputArray(82, 4) = 32
        ' Here 48 is in column 5. In other rows 48 sits in column 3, so like 49 it is not tied to
        ' one column.
        inputArray(82, 5) = 48
        inputArray(82, 6) = 43
        inputArray(82, 7) = 2

        inputArray(83, 1) = 13

        inputArray(83, 2) = 5
        inputArray(83, 3) = 27
        inputArray(83, 4) = 19
        inputArray(83, 5) = 29
        inputArray(83, 6) = 35
        inputArray(83, 7) = 40

        inputArray(84, 1) = 15

        inputArray(84, 2) = 44
        inputArray(84, 3) = 34
        inputArray(84, 4) = 19
        inputArray(84, 5) = 25
        inputArray(84, 6) = 38
        inputArray(84, 7) = 5

        inputArray(85, 1) = 47

        inputArray(85, 2) = 10
        inputArray(85, 3) = 48
        inputArray(85, 4) = 41
        inputArray(85, 5) = 1
        inputArray(85, 6) = 34
        inputArray(85, 7) = 19

        inputArray(86, 1) = 15

        inputArray(86, 2) = 17
        inputArray(86, 3) = 12
        inputArray(86, 4) = 34
        inputArray(86, 5) = 42
        inputArray(86, 6) = 10
        inputArray(86, 7) = 29

        inputArray(87, 1) = 24

        ' Worked total for a high row: 24 + 49 + 15 + 41 + 47 + 7 + 25 gives 208. That is well
        ' above the 102 of row 1, so sums over a row need a type that holds at least seven times
        ' 49.
        inputArray(87, 2) = 49
        inputArray(87, 3) = 15
        inputArray(87, 4) = 41
        inputArray(87, 5) = 47
        inputArray(87, 6) = 7
        inputArray(87, 7) = 25

        inputArray(88, 1) = 46

        inputArray(88, 2) = 11
        inputArray(88, 3) = 6
        inputArray(88, 4) = 10
        inputArray(88, 5) = 35
        inputArray(88, 6) = 32
        inputArray(88, 7) = 22

        inputArray(89, 1) = 32

        inputArray(89, 2) = 30
        inputArray(89, 3) = 20
        inputArray(89, 4) = 42
        inputArray(89, 5) = 9
        inputArray(89, 6) = 5
        inputArray(89, 7) = 2

        inputArray(90, 1) = 5

        inputArray(90, 2) = 9
        inputArray(90, 3) = 48
        inputArray(90, 4) = 18
        inputArray(90, 5) = 47
        inputArray(90, 6) = 25
        inputArray(90, 7) = 17

        ' Column 1 holds 1 in this row and 49 in row 70, so the first column spans the whole range
        ' of stored values. Column 1 carries no lower or upper limit of its own.
        inputArray(91, 1) = 1

        inputArray(91, 2) = 36
        inputArray(91, 3) = 33
        inputArray(91, 4) = 12
        inputArray(91, 5) = 37
        inputArray(91, 6) = 14
        inputArray(91, 7) = 13

        inputArray(92, 1) = 44

        inputArray(92, 2) = 37
        inputArray(92, 3) = 5
        inputArray(92, 4) = 7
        inputArray(92, 5) = 16
        inputArray(92, 6) = 42
        inputArray(92, 7) = 38

        inputArray(93, 1) = 13

        inputArray(93, 2) = 32
        inputArray(93, 3) = 18
        inputArray(93, 4) = 46
        inputArray(93, 5) = 30
        inputArray(93, 6) = 1
        inputArray(93, 7) = 19

        inputArray(94, 1) = 22

        inputArray(94, 2) = 29
        inputArray(94, 3) = 12
        inputArray(94, 4) = 19
        inputArray(94, 5) = 8
        inputArray(94, 6) = 41
        inputArray(94, 7) = 1

        inputArray(95, 1) = 14

        inputArray(95, 2) = 8
        inputArray(95, 3) = 44
        inputArray(95, 4) = 25
        inputArray(95, 5) = 43
        inputArray(95, 6) = 10
        inputArray(95, 7) = 41

        inputArray(96, 1) = 22

        inputArray(96, 2) = 8
        inputArray(96, 3) = 2
        inputArray(96, 4) = 27
        inputArray(96, 5) = 28
        inputArray(96, 6) = 3
        inputArray(96, 7) = 45

        inputArray(97, 1) = 31

        inputArray(97, 2) = 3
        inputArray(97, 3) = 48
        inputArray(97, 4) = 1
        inputArray(97, 5) = 12
        inputArray(97, 6) = 23
        inputArray(97, 7) = 34

        ' This row ends in 1 while its largest value, 46, is in column 3. Taking the last column
        ' as a row maximum or minimum would be wrong here, since the order of stores does not rank
        ' the numbers.
        inputArray(98, 1) = 6

        inputArray(98, 2) = 32
        inputArray(98, 3) = 46
        inputArray(98, 4) = 42
        inputArray(98, 5) = 29
        inputArray(98, 6) = 7
        inputArray(98, 7) = 1

        inputArray(99, 1) = 26

        inputArray(99, 2) = 5
        inputArray(99, 3) = 9
        inputArray(99, 4) = 33
        inputArray(99, 5) = 8
        inputArray(99, 6) = 38
        inputArray(99, 7) = 28

        ' The row index 100 is just the hundredth draw. Index width has no special role, and rows
        ' above 99 are stored the same way as earlier ones.
        inputArray(100, 1) = 25

        inputArray(100, 2) = 49
        inputArray(100, 3) = 14
        inputArray(100, 4) = 2
        inputArray(100, 5) = 45
        inputArray(100, 6) = 6
        inputArray(100, 7) = 42

        inputArray(101, 1) = 47

        inputArray(101, 2) = 15
        inputArray(101, 3) = 22
        inputArray(101, 4) = 42
        inputArray(101, 5) = 3
        inputArray(101, 6) = 23
        inputArray(101, 7) = 18

        ' Rows 101 and 102 share 18 (column 7 then column 2) as well as 41 in this row's column 3
        ' against none in row 101. Only values, not columns, link the two draws.
        inputArray(102, 1) = 29

        inputArray(102, 2) = 18
        inputArray(102, 3) = 41
        inputArray(102, 4) = 4
        inputArray(102, 5) = 25
        inputArray(102, 6) = 16
        inputArray(102, 7) = 21

        inputArray(103, 1) = 46

        inputArray(103, 2) = 40
        inputArray(103, 3) = 42
        inputArray(103, 4) = 21
        inputArray(103, 5) = 47
        inputArray(103, 6) = 19
        inputArray(103, 7) = 33

        inputArray(104, 1) = 26

        inputArray(104, 2) = 37
        inputArray(104, 3) = 17
        inputArray(104, 4) = 43
        inputArray(104, 5) = 31
        inputArray(104, 6) = 19
        inputArray(104, 7) = 38

        inputArray(105, 1) = 14

        inputArray(105, 2) = 24
        inputArray(105, 3) = 28
        inputArray(105, 4) = 9
        inputArray(105, 5) = 11
        inputArray(105, 6) = 17
        inputArray(105, 7) = 46

        inputArray(106, 1) = 27

        inputArray(106, 2) = 37
        inputArray(106, 3) = 44
        inputArray(106, 4) = 21
        inputArray(106, 5) = 11
        inputArray(106, 6) = 31
        inputArray(106, 7) = 1

        inputArray(107, 1) = 37

        inputArray(107, 2) = 38
        inputArray(107, 3) = 49
        inputArray(107, 4) = 46
        inputArray(107, 5) = 36
        inputArray(107, 6) = 5
        inputArray(107, 7) = 17

        inputArray(108, 1) = 7

        inputArray(108, 2) = 23
        inputArray(108, 3) = 16
        inputArray(108, 4) = 15
        inputArray(108, 5) = 35
        inputArray(108, 6) = 31
        inputArray(108, 7) = 8

        inputArray(109, 1) = 6

        inputArray(109, 2) = 41
        inputArray(109, 3) = 42
        inputArray(109, 4) = 40
        inputArray(109, 5) = 18
        inputArray(109, 6) = 39
        inputArray(109, 7) = 9

        inputArray(110, 1) = 24

        inputArray(110, 2) = 18
        inputArray(110, 3) = 13
        inputArray(110, 4) = 26
        inputArray(110, 5) = 33
        inputArray(110, 6) = 23
        inputArray(110, 7) = 15

        ' Neighbouring rows share single numbers: 18 links row 110 (column 2) with this row
        ' (column 6), and 40 links this row (column 5) with row 112 (column 4). Each draw still
        ' stands alone in storage.
        inputArray(111, 1) = 19

        inputArray(111, 2) = 1
        inputArray(111, 3) = 11
        inputArray(111, 4) = 39
        inputArray(111, 5) = 40
        inputArray(111, 6) = 18
        inputArray(111, 7) = 42

        inputArray(112, 1) = 34

        inputArray(112, 2) = 10
        inputArray(112, 3) = 22
        inputArray(112, 4) = 40
        inputArray(112, 5) = 43
        inputArray(112, 6) = 14
        inputArray(112, 7) = 4

        ' This is the last row filled, so 113 is the draw count for this year. Code that loops
        ' over the loaded rows must stop here, or it reads cells this method never set.
        inputArray(113, 1) = 28

        inputArray(113, 2) = 40
        inputArray(113, 3) = 19
        inputArray(113, 4) = 18
        inputArray(113, 5) = 44
        inputArray(113, 6) = 10
        ' After this store the method returns with no result value. The filled rows 1 to 113 of
        ' the caller's array are its only output, so a caller checks success by the call finishing
        ' without an exception.
        inputArray(113, 7) = 24

    End Sub
#End Region

End Class
