Option Strict Off
Option Explicit On

Partial Public Class classRecords

    ''' <summary>
    ''' Writes the 1985 results into rows 1 to 103 and columns 1 to 7 of a two-dimensional array
    ''' that the caller supplies. The array must have rank 2 and upper bounds of at least 103 and 7.
    ''' The smallest array that fits is declared as (103, 7): that gives 104 × 8 = 832 cells. Of
    ''' those, 103 × 7 = 721 are written, and the other 111 keep whatever they held before: all 8
    ''' cells of row 0, plus column 0 of each of the 103 rows. Nothing here clears, resizes or
    ''' reallocates the array, and rows above 103 are never touched.
    ''' </summary>
    Public Sub loadpass1985(ByRef inputArray As System.Array)
        ' Indexing a variable typed System.Array with two subscripts compiles only because Option
        ' Strict is Off, so every write here is late bound and resolved at run time. Turning
        ' Option Strict On would stop this file compiling unless the parameter is given a concrete
        ' array type such as Integer(,).
        inputArray(1, 1) = 2
        ' Each row's seven writes run from column 1 to column 7, and the rows run from 1 upward,
        ' so when a write throws, every cell written before it stays set. For example, an array
        ' declared (103, 6) lets row 1 columns 1 to 6 succeed. It then raises an exception at
        ' inputArray(1, 7), leaving exactly six cells changed and rows 2 to 103 untouched.
        inputArray(1, 2) = 3
        ' If inputArray is Nothing, the late-bound write to inputArray(1, 1) just above already
        ' throws, so no cell of any array is changed. The same first write fails for an array
        ' whose rank is not 2, because the two-subscript store cannot be resolved at run time.
        inputArray(1, 3) = 7
        inputArray(1, 4) = 8
        inputArray(1, 5) = 14
        ' Every value written in this method lies between 1 and 40. The smallest is 1 (row 9,
        ' column 1) and the largest is 40 (row 4, column 7).
        inputArray(1, 6) = 35
        ' Column 7 is the bonus number. It sits outside the ascending order of columns 1 to 6: in
        ' this row, column 6 holds 35 and column 7 holds 31. Like the others, it is always between
        ' 1 and 40.
        inputArray(1, 7) = 31

        ' Rows can repeat numbers across draws: row 1 and row 2 both have a bonus of 31, and both
        ' contain 14 among their six. Only within a single row are the first six values distinct.
        inputArray(2, 1) = 1
        ' Row 2's six values, 1, 14, 17, 24, 34 and 39, are entered in ascending column order, as
        ' row 1's are, so in these rows column 1 holds the smallest and column 6 the largest.
        ' Nothing in this method sorts anything, so a new or edited row keeps that pattern only if
        ' its values are typed in sorted order.
        inputArray(2, 2) = 14
        inputArray(2, 3) = 17
        inputArray(2, 4) = 24
        inputArray(2, 5) = 34
        inputArray(2, 6) = 39
        inputArray(2, 7) = 31

        ' The subscripts are absolute indices, not offsets from the array's lower bound. An array
        ' made by Array.CreateInstance(GetType(Integer), {103, 7}, {1, 1}) has indices 1 to 103
        ' and 1 to 7, exactly the cells written here, with no row 0 or column 0 at all. An array
        ' whose lower bound in either dimension is above 1 fails at the very first write.
        inputArray(3, 1) = 8
        inputArray(3, 2) = 13
        inputArray(3, 3) = 22
        inputArray(3, 4) = 28
        inputArray(3, 5) = 37
        inputArray(3, 6) = 38
        inputArray(3, 7) = 27

        ' No write reads another cell, so the final contents do not depend on the order of the row
        ' blocks. That order matters only when a write throws, because it decides which rows were
        ' already filled at that moment.
        inputArray(4, 1) = 14
        inputArray(4, 2) = 15
        inputArray(4, 3) = 24
        inputArray(4, 4) = 27
        inputArray(4, 5) = 29
        inputArray(4, 6) = 33
        inputArray(4, 7) = 40

        inputArray(5, 1) = 2
        inputArray(5, 2) = 12
        inputArray(5, 3) = 18
        inputArray(5, 4) = 22
        inputArray(5, 5) = 36
        inputArray(5, 6) = 40
        inputArray(5, 7) = 30

        ' Row 6 shares 14 and 24 with row 4 and 22 with row 3. No line here compares one row with
        ' another, so the same number may appear in any number of rows.
        inputArray(6, 1) = 14
        inputArray(6, 2) = 21
        inputArray(6, 3) = 22
        inputArray(6, 4) = 24
        inputArray(6, 5) = 31
        inputArray(6, 6) = 36
        inputArray(6, 7) = 16

        ' A second call on the same array writes the same values into the same cells, so repeated
        ' calls leave the array exactly as one call does. Any change the caller made in between to
        ' rows 1 to 103, columns 1 to 7, is overwritten.
        inputArray(7, 1) = 8
        inputArray(7, 2) = 10
        inputArray(7, 3) = 12
        inputArray(7, 4) = 13
        inputArray(7, 5) = 17
        inputArray(7, 6) = 33
        inputArray(7, 7) = 35

        ' Row 8 holds the run 5, 6, 7, 8 in columns 2 to 5. Consecutive values are allowed, since
        ' no spacing between a row's six values is kept.
        inputArray(8, 1) = 2
        inputArray(8, 2) = 5
        inputArray(8, 3) = 6
        inputArray(8, 4) = 7
        inputArray(8, 5) = 8
        inputArray(8, 6) = 37
        inputArray(8, 7) = 29

        inputArray(9, 1) = 1
        inputArray(9, 2) = 2
        inputArray(9, 3) = 7
        inputArray(9, 4) = 10
        inputArray(9, 5) = 29
        inputArray(9, 6) = 37
        inputArray(9, 7) = 8

        ' A row's six values can be totalled from columns 1 to 6 alone. For row 10 that gives 1 +
        ' 11 + 12 + 17 + 18 + 27 = 86, while also adding column 7's 20 gives 106.
        inputArray(10, 1) = 1
        inputArray(10, 2) = 11
        inputArray(10, 3) = 12
        inputArray(10, 4) = 17
        inputArray(10, 5) = 18
        inputArray(10, 6) = 27
        inputArray(10, 7) = 20

        inputArray(11, 1) = 3
        inputArray(11, 2) = 21
        inputArray(11, 3) = 26
        inputArray(11, 4) = 30
        inputArray(11, 5) = 36
        inputArray(11, 6) = 40
        inputArray(11, 7) = 19

        inputArray(12, 1) = 2
        inputArray(12, 2) = 12
        inputArray(12, 3) = 14
        inputArray(12, 4) = 21
        inputArray(12, 5) = 27
        inputArray(12, 6) = 40
        inputArray(12, 7) = 33

        inputArray(13, 1) = 8
        inputArray(13, 2) = 16
        inputArray(13, 3) = 21
        inputArray(13, 4) = 33
        inputArray(13, 5) = 36
        inputArray(13, 6) = 40
        inputArray(13, 7) = 39

        ' Row 14's column 7 value, 25, falls between column 4's 23 and column 5's 27. A reader
        ' wanting all seven in order must sort them itself, getting 7, 14, 21, 23, 25, 27, 31.
        inputArray(14, 1) = 7
        inputArray(14, 2) = 14
        inputArray(14, 3) = 21
        inputArray(14, 4) = 23
        inputArray(14, 5) = 27
        inputArray(14, 6) = 31
        inputArray(14, 7) = 25

        inputArray(15, 1) = 4
        inputArray(15, 2) = 10
        inputArray(15, 3) = 23
        inputArray(15, 4) = 30
        inputArray(15, 5) = 32
        inputArray(15, 6) = 36
        inputArray(15, 7) = 16

        inputArray(16, 1) = 5
        inputArray(16, 2) = 24
        inputArray(16, 3) = 27
        inputArray(16, 4) = 33
        inputArray(16, 5) = 37
        inputArray(16, 6) = 39
        inputArray(16, 7) = 4

        inputArray(17, 1) = 1
        inputArray(17, 2) = 10
        inputArray(17, 3) = 24
        inputArray(17, 4) = 29
        inputArray(17, 5) = 37
        inputArray(17, 6) = 39
        inputArray(17, 7) = 16

        inputArray(18, 1) = 13
        inputArray(18, 2) = 17
        inputArray(18, 3) = 18
        inputArray(18, 4) = 31
        inputArray(18, 5) = 35
        inputArray(18, 6) = 37
        inputArray(18, 7) = 9

        inputArray(19, 1) = 11
        inputArray(19, 2) = 12
        inputArray(19, 3) = 24
        inputArray(19, 4) = 29
        inputArray(19, 5) = 35
        inputArray(19, 6) = 39
        inputArray(19, 7) = 6

        inputArray(20, 1) = 5
        inputArray(20, 2) = 20
        inputArray(20, 3) = 26
        inputArray(20, 4) = 27
        inputArray(20, 5) = 29
        inputArray(20, 6) = 36
        inputArray(20, 7) = 9

        inputArray(21, 1) = 1
        inputArray(21, 2) = 2
        inputArray(21, 3) = 7
        inputArray(21, 4) = 8
        inputArray(21, 5) = 20
        inputArray(21, 6) = 22
        inputArray(21, 7) = 15

        inputArray(22, 1) = 1
        inputArray(22, 2) = 2
        inputArray(22, 3) = 3
        inputArray(22, 4) = 6
        inputArray(22, 5) = 24
        inputArray(22, 6) = 30
        inputArray(22, 7) = 22

        ' Row 23's column 7 value, 8, is smaller than every one of its columns 1 to 6, which run
        ' 19 to 31. Here column 7 holds the row's minimum over all seven cells.
        inputArray(23, 1) = 19
        inputArray(23, 2) = 21
        inputArray(23, 3) = 22
        inputArray(23, 4) = 23
        inputArray(23, 5) = 30
        inputArray(23, 6) = 31
        inputArray(23, 7) = 8

        inputArray(24, 1) = 2
        inputArray(24, 2) = 11
        inputArray(24, 3) = 16
        inputArray(24, 4) = 20
        inputArray(24, 5) = 36
        inputArray(24, 6) = 40
        inputArray(24, 7) = 5

        ' Row 25's column 7 value, 37, is larger than column 6's 35, so the largest of this row's
        ' seven values sits in column 7. Code finding a maximum over all seven therefore cannot
        ' read column 6 alone.
        inputArray(25, 1) = 7
        inputArray(25, 2) = 8
        inputArray(25, 3) = 9
        inputArray(25, 4) = 23
        inputArray(25, 5) = 27
        inputArray(25, 6) = 35
        inputArray(25, 7) = 37

        inputArray(26, 1) = 7
        inputArray(26, 2) = 8
        inputArray(26, 3) = 10
        inputArray(26, 4) = 12
        inputArray(26, 5) = 21
        inputArray(26, 6) = 39
        inputArray(26, 7) = 17

        inputArray(27, 1) = 10
        inputArray(27, 2) = 11
        inputArray(27, 3) = 24
        inputArray(27, 4) = 30
        inputArray(27, 5) = 35
        inputArray(27, 6) = 37
        inputArray(27, 7) = 36

        inputArray(28, 1) = 2
        inputArray(28, 2) = 21
        inputArray(28, 3) = 29
        inputArray(28, 4) = 36
        inputArray(28, 5) = 37
        inputArray(28, 6) = 38
        inputArray(28, 7) = 7

        inputArray(29, 1) = 6
        inputArray(29, 2) = 25
        inputArray(29, 3) = 27
        inputArray(29, 4) = 28
        inputArray(29, 5) = 35
        inputArray(29, 6) = 40
        inputArray(29, 7) = 18

        inputArray(30, 1) = 2
        inputArray(30, 2) = 4
        inputArray(30, 3) = 6
        inputArray(30, 4) = 12
        inputArray(30, 5) = 19
        inputArray(30, 6) = 31
        inputArray(30, 7) = 30

        inputArray(31, 1) = 4
        inputArray(31, 2) = 5
        inputArray(31, 3) = 6
        inputArray(31, 4) = 25
        inputArray(31, 5) = 34
        inputArray(31, 6) = 38
        inputArray(31, 7) = 26


        ' Up to and including this row, 40 appears among the six values of rows 5, 11, 12, 13, 24,
        ' 29 and 32, each time in column 6, and once as the column 7 value of row 4. A tally of a
        ' number's appearances must say whether it scans columns 1 to 6 or all seven, because the
        ' counts differ.
        inputArray(32, 1) = 14
        inputArray(32, 2) = 16
        inputArray(32, 3) = 27
        inputArray(32, 4) = 34
        inputArray(32, 5) = 39
        inputArray(32, 6) = 40
        inputArray(32, 7) = 22

        inputArray(33, 1) = 8
        inputArray(33, 2) = 13
        inputArray(33, 3) = 20
        inputArray(33, 4) = 21
        inputArray(33, 5) = 31
        inputArray(33, 6) = 36
        inputArray(33, 7) = 2


        inputArray(34, 1) = 10
        inputArray(34, 2) = 16
        inputArray(34, 3) = 22
        inputArray(34, 4) = 26
        inputArray(34, 5) = 32
        inputArray(34, 6) = 33
        inputArray(34, 7) = 23

        inputArray(35, 1) = 9
        inputArray(35, 2) = 12
        inputArray(35, 3) = 16
        inputArray(35, 4) = 20
        inputArray(35, 5) = 23
        inputArray(35, 6) = 38
        inputArray(35, 7) = 37

        inputArray(36, 1) = 7
        inputArray(36, 2) = 17
        inputArray(36, 3) = 18
        inputArray(36, 4) = 31
        inputArray(36, 5) = 35
        inputArray(36, 6) = 37
        inputArray(36, 7) = 34

        inputArray(37, 1) = 3
        inputArray(37, 2) = 7
        inputArray(37, 3) = 24
        inputArray(37, 4) = 28
        inputArray(37, 5) = 34
        inputArray(37, 6) = 37
        inputArray(37, 7) = 2


        inputArray(38, 1) = 2
        inputArray(38, 2) = 14
        inputArray(38, 3) = 24
        inputArray(38, 4) = 29
        inputArray(38, 5) = 34
        inputArray(38, 6) = 37
        inputArray(38, 7) = 6


        inputArray(39, 1) = 1
        inputArray(39, 2) = 7
        inputArray(39, 3) = 12
        inputArray(39, 4) = 24
        inputArray(39, 5) = 26
        inputArray(39, 6) = 35
        inputArray(39, 7) = 33

        ' Row 40's column 7 value, 1, is below column 1's 2. Taking column 1 as this row's minimum
        ' over all seven cells would give 2 instead of 1.
        inputArray(40, 1) = 2
        inputArray(40, 2) = 13
        inputArray(40, 3) = 16
        inputArray(40, 4) = 26
        inputArray(40, 5) = 36
        inputArray(40, 6) = 38
        inputArray(40, 7) = 1


        inputArray(41, 1) = 8
        inputArray(41, 2) = 14
        inputArray(41, 3) = 20
        inputArray(41, 4) = 23
        inputArray(41, 5) = 28
        inputArray(41, 6) = 29
        inputArray(41, 7) = 24


        inputArray(42, 1) = 3
        inputArray(42, 2) = 5
        inputArray(42, 3) = 10
        inputArray(42, 4) = 24
        inputArray(42, 5) = 33
        inputArray(42, 6) = 40
        inputArray(42, 7) = 27

        inputArray(43, 1) = 8
        inputArray(43, 2) = 9
        inputArray(43, 3) = 15
        inputArray(43, 4) = 20
        inputArray(43, 5) = 22
        inputArray(43, 6) = 26
        inputArray(43, 7) = 3


        inputArray(44, 1) = 7
        inputArray(44, 2) = 13
        inputArray(44, 3) = 15
        inputArray(44, 4) = 19
        inputArray(44, 5) = 22
        inputArray(44, 6) = 23
        inputArray(44, 7) = 6

        inputArray(45, 1) = 1
        inputArray(45, 2) = 7
        inputArray(45, 3) = 14
        inputArray(45, 4) = 16
        inputArray(45, 5) = 20
        inputArray(45, 6) = 23
        inputArray(45, 7) = 13

        inputArray(46, 1) = 2
        inputArray(46, 2) = 7
        inputArray(46, 3) = 16
        inputArray(46, 4) = 33
        inputArray(46, 5) = 36
        inputArray(46, 6) = 40
        inputArray(46, 7) = 3

        inputArray(47, 1) = 10
        inputArray(47, 2) = 13
        inputArray(47, 3) = 14
        inputArray(47, 4) = 18
        inputArray(47, 5) = 26
        inputArray(47, 6) = 29
        inputArray(47, 7) = 31


        inputArray(48, 1) = 1
        inputArray(48, 2) = 16
        inputArray(48, 3) = 19
        inputArray(48, 4) = 28
        inputArray(48, 5) = 31
        inputArray(48, 6) = 38
        inputArray(48, 7) = 24

        inputArray(49, 1) = 9
        inputArray(49, 2) = 19
        inputArray(49, 3) = 24
        inputArray(49, 4) = 33
        inputArray(49, 5) = 36
        inputArray(49, 6) = 38
        inputArray(49, 7) = 2

        inputArray(50, 1) = 8
        inputArray(50, 2) = 13
        inputArray(50, 3) = 16
        inputArray(50, 4) = 31
        inputArray(50, 5) = 36
        inputArray(50, 6) = 38
        inputArray(50, 7) = 7


        ' This is the first write that needs an upper row bound of at least 51. With an array
        ' declared (50, 7), the 350 writes for rows 1 to 50 succeed, and the exception is raised
        ' right here, leaving rows 51 to 103 unwritten.
        inputArray(51, 1) = 7
        inputArray(51, 2) = 8
        inputArray(51, 3) = 23
        inputArray(51, 4) = 29
        inputArray(51, 5) = 34
        inputArray(51, 6) = 40
        inputArray(51, 7) = 28


        inputArray(52, 1) = 2
        inputArray(52, 2) = 15
        inputArray(52, 3) = 19
        inputArray(52, 4) = 28
        inputArray(52, 5) = 29
        inputArray(52, 6) = 40
        inputArray(52, 7) = 24

        inputArray(53, 1) = 3
        inputArray(53, 2) = 6
        inputArray(53, 3) = 10
        inputArray(53, 4) = 24
        inputArray(53, 5) = 30
        inputArray(53, 6) = 38
        inputArray(53, 7) = 37

        inputArray(54, 1) = 8
        inputArray(54, 2) = 14
        inputArray(54, 3) = 16
        inputArray(54, 4) = 21
        inputArray(54, 5) = 23
        inputArray(54, 6) = 31
        inputArray(54, 7) = 13

        inputArray(55, 1) = 10
        inputArray(55, 2) = 24
        inputArray(55, 3) = 26
        inputArray(55, 4) = 29
        inputArray(55, 5) = 37
        inputArray(55, 6) = 40
        inputArray(55, 7) = 34


        inputArray(56, 1) = 2
        inputArray(56, 2) = 3
        inputArray(56, 3) = 15
        inputArray(56, 4) = 27
        inputArray(56, 5) = 31
        inputArray(56, 6) = 36
        inputArray(56, 7) = 13

        ' Neighbouring rows can hold the same value in the same column: rows 56 and 57 both have 3
        ' in column 2 and 15 in column 3. Any cross-row duplicate check would report matches that
        ' the data already contains.
        inputArray(57, 1) = 1
        inputArray(57, 2) = 3
        inputArray(57, 3) = 15
        inputArray(57, 4) = 19
        inputArray(57, 5) = 26
        inputArray(57, 6) = 38
        inputArray(57, 7) = 22


        inputArray(58, 1) = 2
        inputArray(58, 2) = 6
        inputArray(58, 3) = 8
        inputArray(58, 4) = 26
        inputArray(58, 5) = 29
        inputArray(58, 6) = 35
        inputArray(58, 7) = 19

        inputArray(59, 1) = 12
        inputArray(59, 2) = 14
        inputArray(59, 3) = 20
        inputArray(59, 4) = 26
        inputArray(59, 5) = 27
        inputArray(59, 6) = 36
        inputArray(59, 7) = 9


        inputArray(60, 1) = 9
        inputArray(60, 2) = 11
        inputArray(60, 3) = 22
        inputArray(60, 4) = 27
        inputArray(60, 5) = 32
        inputArray(60, 6) = 33
        inputArray(60, 7) = 28

        inputArray(61, 1) = 14
        inputArray(61, 2) = 15
        inputArray(61, 3) = 20
        inputArray(61, 4) = 27
        inputArray(61, 5) = 30
        inputArray(61, 6) = 39
        inputArray(61, 7) = 12


        inputArray(62, 1) = 1
        inputArray(62, 2) = 6
        inputArray(62, 3) = 18
        inputArray(62, 4) = 21
        inputArray(62, 5) = 22
        inputArray(62, 6) = 31
        inputArray(62, 7) = 13

        inputArray(63, 1) = 1
        inputArray(63, 2) = 13
        inputArray(63, 3) = 15
        inputArray(63, 4) = 16
        inputArray(63, 5) = 35
        inputArray(63, 6) = 37
        inputArray(63, 7) = 18


        ' Row 64's six values span 6 to 27, a spread of 21. Its column 7 value, 36, lies above all
        ' of them.
        inputArray(64, 1) = 6
        inputArray(64, 2) = 9
        inputArray(64, 3) = 11
        inputArray(64, 4) = 17
        inputArray(64, 5) = 23
        inputArray(64, 6) = 27
        inputArray(64, 7) = 36

        inputArray(65, 1) = 3
        inputArray(65, 2) = 15
        inputArray(65, 3) = 16
        inputArray(65, 4) = 21
        inputArray(65, 5) = 25
        inputArray(65, 6) = 37
        inputArray(65, 7) = 18


        inputArray(66, 1) = 2
        inputArray(66, 2) = 11
        inputArray(66, 3) = 15
        inputArray(66, 4) = 26
        inputArray(66, 5) = 27
        inputArray(66, 6) = 33
        inputArray(66, 7) = 24


        inputArray(67, 1) = 1
        inputArray(67, 2) = 13
        inputArray(67, 3) = 17
        inputArray(67, 4) = 22
        inputArray(67, 5) = 28
        inputArray(67, 6) = 34
        inputArray(67, 7) = 36


        inputArray(68, 1) = 10
        inputArray(68, 2) = 13
        inputArray(68, 3) = 22
        inputArray(68, 4) = 29
        inputArray(68, 5) = 31
        inputArray(68, 6) = 36
        inputArray(68, 7) = 23


        inputArray(69, 1) = 1
        inputArray(69, 2) = 8
        inputArray(69, 3) = 14
        inputArray(69, 4) = 15
        inputArray(69, 5) = 27
        inputArray(69, 6) = 36
        inputArray(69, 7) = 40


        inputArray(70, 1) = 1
        inputArray(70, 2) = 10
        inputArray(70, 3) = 22
        inputArray(70, 4) = 28
        inputArray(70, 5) = 30
        inputArray(70, 6) = 37
        inputArray(70, 7) = 36

        inputArray(71, 1) = 7
        inputArray(71, 2) = 19
        inputArray(71, 3) = 20
        inputArray(71, 4) = 21
        inputArray(71, 5) = 31
        inputArray(71, 6) = 34
        inputArray(71, 7) = 33


        inputArray(72, 1) = 2
        inputArray(72, 2) = 3
        inputArray(72, 3) = 13
        inputArray(72, 4) = 14
        inputArray(72, 5) = 28
        inputArray(72, 6) = 31
        inputArray(72, 7) = 37

        ' Column 1 is not limited to low numbers: here it is 22, and the row's six values run 22
        ' to 40. A scan for small values that reads only column 1 would skip this row.
        inputArray(73, 1) = 22
        inputArray(73, 2) = 23
        inputArray(73, 3) = 24
        inputArray(73, 4) = 29
        inputArray(73, 5) = 33
        inputArray(73, 6) = 40
        inputArray(73, 7) = 36

        inputArray(74, 1) = 6
        inputArray(74, 2) = 7
        inputArray(74, 3) = 30
        inputArray(74, 4) = 31
        inputArray(74, 5) = 36
        inputArray(74, 6) = 39
        inputArray(74, 7) = 10

        inputArray(75, 1) = 7
        inputArray(75, 2) = 10
        inputArray(75, 3) = 12
        inputArray(75, 4) = 13
        inputArray(75, 5) = 16
        inputArray(75, 6) = 36
        inputArray(75, 7) = 40

        inputArray(76, 1) = 3
        inputArray(76, 2) = 9
        inputArray(76, 3) = 11
        inputArray(76, 4) = 21
        inputArray(76, 5) = 22
        inputArray(76, 6) = 35
        inputArray(76, 7) = 6


        inputArray(77, 1) = 2
        inputArray(77, 2) = 8
        inputArray(77, 3) = 15
        inputArray(77, 4) = 24
        inputArray(77, 5) = 28
        inputArray(77, 6) = 39
        inputArray(77, 7) = 21


        inputArray(78, 1) = 1
        inputArray(78, 2) = 7
        inputArray(78, 3) = 9
        inputArray(78, 4) = 12
        inputArray(78, 5) = 22
        inputArray(78, 6) = 35
        inputArray(78, 7) = 8

        inputArray(79, 1) = 7
        inputArray(79, 2) = 22
        inputArray(79, 3) = 23
        inputArray(79, 4) = 26
        inputArray(79, 5) = 34
        inputArray(79, 6) = 38
        inputArray(79, 7) = 24


        inputArray(80, 1) = 11
        inputArray(80, 2) = 16
        inputArray(80, 3) = 27
        inputArray(80, 4) = 32
        inputArray(80, 5) = 34
        inputArray(80, 6) = 35
        inputArray(80, 7) = 33


        inputArray(81, 1) = 3
        inputArray(81, 2) = 16
        inputArray(81, 3) = 23
        inputArray(81, 4) = 26
        inputArray(81, 5) = 27
        inputArray(81, 6) = 33
        inputArray(81, 7) = 40

        inputArray(82, 1) = 12
        inputArray(82, 2) = 15
        inputArray(82, 3) = 26
        inputArray(82, 4) = 32
        inputArray(82, 5) = 37
        inputArray(82, 6) = 40
        inputArray(82, 7) = 23


        inputArray(83, 1) = 2
        inputArray(83, 2) = 6
        inputArray(83, 3) = 16
        inputArray(83, 4) = 19
        inputArray(83, 5) = 20
        inputArray(83, 6) = 36
        inputArray(83, 7) = 29

        inputArray(84, 1) = 5
        inputArray(84, 2) = 17
        inputArray(84, 3) = 22
        inputArray(84, 4) = 30
        inputArray(84, 5) = 32
        inputArray(84, 6) = 36
        inputArray(84, 7) = 19


        inputArray(85, 1) = 7
        inputArray(85, 2) = 9
        inputArray(85, 3) = 12
        inputArray(85, 4) = 13
        inputArray(85, 5) = 34
        inputArray(85, 6) = 40
        inputArray(85, 7) = 16

        ' Sorted together, this row's seven values are 15, 17, 19, 21, 28, 36, 37, with column 7's
        ' 21 landing fourth. Merging column 7 into the six therefore needs a sort, not an append.
        inputArray(86, 1) = 15
        inputArray(86, 2) = 17
        inputArray(86, 3) = 19
        inputArray(86, 4) = 28
        inputArray(86, 5) = 36
        inputArray(86, 6) = 37
        inputArray(86, 7) = 21


        inputArray(87, 1) = 3
        inputArray(87, 2) = 5
        inputArray(87, 3) = 9
        inputArray(87, 4) = 15
        inputArray(87, 5) = 22
        inputArray(87, 6) = 29
        inputArray(87, 7) = 28

        ' Row 88 has 5, 6, 7 in columns 2 to 4. A test for three consecutive values within a row
        ' would match here and in row 8.
        inputArray(88, 1) = 2
        inputArray(88, 2) = 5
        inputArray(88, 3) = 6
        inputArray(88, 4) = 7
        inputArray(88, 5) = 18
        inputArray(88, 6) = 26
        inputArray(88, 7) = 16

        inputArray(89, 1) = 12
        inputArray(89, 2) = 20
        inputArray(89, 3) = 26
        inputArray(89, 4) = 29
        inputArray(89, 5) = 30
        inputArray(89, 6) = 38
        inputArray(89, 7) = 21


        inputArray(90, 1) = 2
        inputArray(90, 2) = 9
        inputArray(90, 3) = 25
        inputArray(90, 4) = 30
        inputArray(90, 5) = 31
        inputArray(90, 6) = 36
        inputArray(90, 7) = 21


        inputArray(91, 1) = 7
        inputArray(91, 2) = 8
        inputArray(91, 3) = 19
        inputArray(91, 4) = 21
        inputArray(91, 5) = 27
        inputArray(91, 6) = 40
        inputArray(91, 7) = 17


        inputArray(92, 1) = 14
        inputArray(92, 2) = 16
        inputArray(92, 3) = 17
        inputArray(92, 4) = 23
        inputArray(92, 5) = 28
        inputArray(92, 6) = 30
        inputArray(92, 7) = 29


        ' With column 7 at 1 and columns 1 to 6 running 19 to 39, this row's seven values spread
        ' 38, while its six alone spread only 20.
        inputArray(93, 1) = 19
        inputArray(93, 2) = 25
        inputArray(93, 3) = 27
        inputArray(93, 4) = 33
        inputArray(93, 5) = 37
        inputArray(93, 6) = 39
        inputArray(93, 7) = 1


        inputArray(94, 1) = 10
        inputArray(94, 2) = 14
        inputArray(94, 3) = 17
        inputArray(94, 4) = 23
        inputArray(94, 5) = 26
        inputArray(94, 6) = 38
        inputArray(94, 7) = 11


        inputArray(95, 1) = 2
        inputArray(95, 2) = 3
        inputArray(95, 3) = 6
        inputArray(95, 4) = 8
        inputArray(95, 5) = 16
        inputArray(95, 6) = 29
        inputArray(95, 7) = 30


        inputArray(96, 1) = 1
        inputArray(96, 2) = 19
        inputArray(96, 3) = 23
        inputArray(96, 4) = 34
        inputArray(96, 5) = 37
        inputArray(96, 6) = 38
        inputArray(96, 7) = 33


        inputArray(97, 1) = 3
        inputArray(97, 2) = 13
        inputArray(97, 3) = 17
        inputArray(97, 4) = 20
        inputArray(97, 5) = 28
        inputArray(97, 6) = 30
        inputArray(97, 7) = 23

        inputArray(98, 1) = 1
        inputArray(98, 2) = 11
        inputArray(98, 3) = 20
        inputArray(98, 4) = 22
        inputArray(98, 5) = 24
        inputArray(98, 6) = 29
        inputArray(98, 7) = 21


        inputArray(99, 1) = 2
        inputArray(99, 2) = 11
        inputArray(99, 3) = 12
        inputArray(99, 4) = 16
        inputArray(99, 5) = 21
        inputArray(99, 6) = 25
        inputArray(99, 7) = 19


        ' Row 100's six values total 9 + 12 + 16 + 23 + 29 + 39 = 128, against 86 for row 10. This
        ' shows how widely row sums vary across the table.
        inputArray(100, 1) = 9
        inputArray(100, 2) = 12
        inputArray(100, 3) = 16
        inputArray(100, 4) = 23
        inputArray(100, 5) = 29
        inputArray(100, 6) = 39
        inputArray(100, 7) = 28

        inputArray(101, 1) = 1
        inputArray(101, 2) = 2
        inputArray(101, 3) = 9
        inputArray(101, 4) = 24
        inputArray(101, 5) = 30
        inputArray(101, 6) = 31
        inputArray(101, 7) = 18

        ' Row 102 has 1 in column 7, as rows 40 and 93 do. Its columns 5 and 6 hold the
        ' consecutive pair 22 and 23.
        inputArray(102, 1) = 2
        inputArray(102, 2) = 9
        inputArray(102, 3) = 14
        inputArray(102, 4) = 15
        inputArray(102, 5) = 22
        inputArray(102, 6) = 23
        inputArray(102, 7) = 1

        ' The element type of the caller's array must accept the Integer literals written here,
        ' because the late-bound store converts or rejects each value at run time rather than at
        ' compile time.
        inputArray(103, 1) = 6
        ' By this row, 714 writes have already succeeded, so any problem with the column bound or
        ' the rank would have thrown back in row 1. An array with a row upper bound of exactly 102
        ' fails at inputArray(103, 1) just above, with rows 1 to 102 complete.
        inputArray(103, 2) = 23
        inputArray(103, 3) = 26
        inputArray(103, 4) = 27
        inputArray(103, 5) = 29
        ' In this last row, column 6's 40 is the largest of the seven values, since column 7 holds
        ' 24. This is the opposite of rows 25 and 64, where column 7 is the largest.
        inputArray(103, 6) = 40
        ' Row 103 is the last row written, so 103 is the lowest row bound the caller's array can
        ' have. A draw added after this one would go in row 104, and the caller's array would then
        ' need an upper row bound of at least 104.
        inputArray(103, 7) = 24

    End Sub
End Class
