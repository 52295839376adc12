Partial Public Class classRecords
    Inherits System.Object

    ''' <summary>
    ''' Fills rows 1 to 101, columns 1 to 7, of the caller's two-dimensional array with fixed draw
    ''' results. It reads nothing, returns nothing and checks no bounds, so the array must already
    ''' exist with upper bounds of at least 101 in the first dimension and 7 in the second.
    ''' </summary>
    Public Sub loadpass1993(ByRef inputArray As System.Array)

        ' Index 0 is skipped in both dimensions, so draw n is row n and its k-th number is column
        ' k. Code that reads the table should start its loops at 1, or the untouched row 0 and
        ' column 0 would be counted as results.
        inputArray(1, 1) = 13
        ' The first subscript picks the draw and the second picks the position within it, so
        ' inputArray(1, 2) is the second number of draw 1, which is 24. Swapping the two
        ' subscripts in a reader would read a transposed table.
        inputArray(1, 2) = 24
        ' Numbers inside a row are stored in the order listed, not sorted. Row 1 holds 13, 24, 1,
        ' 35, 43, 8, 33, so finding the smallest or largest number of a draw means comparing all
        ' seven cells, not just reading column 1 or column 7.
        inputArray(1, 3) = 1
        ' A per-draw total sums columns 1 to 7 of one row. For row 1 that is 13 + 24 + 1 + 35 + 43
        ' + 8 + 33 = 157, an average of about 22.4 per number.
        inputArray(1, 4) = 35
        inputArray(1, 5) = 43
        ' Odd and even counts also run over the whole row. Row 1 has five odd numbers (13, 1, 35,
        ' 43, 33) and two even ones (24, 8).
        inputArray(1, 6) = 8
        ' Column 7 is written for every row in the same way as columns 1 to 6. A count over
        ' columns 1 to 7 therefore treats all seven numbers of a draw alike, and nothing in this
        ' table marks any column as different.
        inputArray(1, 7) = 33

        ' Each block of seven assignments is one draw, and the rows run from 1 to 101 with no
        ' gaps. A loop that stops at the array's upper bound instead of 101 would also read rows
        ' beyond 101, which this method never writes.
        inputArray(2, 1) = 6
        ' Row 2 shares 24 and 8 with row 1, but 24 sits in column 2 of row 1 and column 3 of row
        ' 2. Finding numbers repeated from one draw to the next therefore has to compare every
        ' cell of one row with every cell of the other, not column with column. Here that check
        ' finds two repeats.
        inputArray(2, 2) = 16
        inputArray(2, 3) = 24
        inputArray(2, 4) = 42
        inputArray(2, 5) = 21
        inputArray(2, 6) = 8
        ' The method only stores into elements and never assigns a new array to inputArray. The
        ' values reach the caller through the array it passed in, and a second call writes the
        ' same values into the same cells.
        inputArray(2, 7) = 37

        ' Every value this method writes lies between 1 and 45. Row 3 holds 45 in column 5, so a
        ' counting array indexed directly by number needs an upper bound of at least 45. Its slot
        ' 0 would stay at zero.
        inputArray(3, 1) = 5
        inputArray(3, 2) = 27
        inputArray(3, 3) = 25
        inputArray(3, 4) = 6
        inputArray(3, 5) = 45
        inputArray(3, 6) = 19
        inputArray(3, 7) = 39

        ' Row 4 sums to 36 + 43 + 27 + 29 + 16 + 2 + 35 = 188. Its smallest number, 2, is in
        ' column 6 and its largest, 43, is in column 2.
        inputArray(4, 1) = 36
        inputArray(4, 2) = 43
        inputArray(4, 3) = 27
        inputArray(4, 4) = 29
        inputArray(4, 5) = 16
        inputArray(4, 6) = 2
        inputArray(4, 7) = 35

        ' Row 5 totals 114 and has six odd numbers, with 18 as its only even one.
        inputArray(5, 1) = 7
        inputArray(5, 2) = 3
        inputArray(5, 3) = 13
        inputArray(5, 4) = 19
        inputArray(5, 5) = 31
        inputArray(5, 6) = 18
        inputArray(5, 7) = 23

        ' Each assignment is independent: there are no running totals or references between rows.
        ' Editing one literal changes only that cell and leaves every other draw as it is.
        inputArray(6, 1) = 19
        inputArray(6, 2) = 35
        inputArray(6, 3) = 43
        inputArray(6, 4) = 27
        inputArray(6, 5) = 41
        inputArray(6, 6) = 39
        inputArray(6, 7) = 16

        inputArray(7, 1) = 10
        inputArray(7, 2) = 20
        inputArray(7, 3) = 34
        inputArray(7, 4) = 31
        inputArray(7, 5) = 39
        inputArray(7, 6) = 24
        inputArray(7, 7) = 29

        ' Row 8 starts with 1, the lowest value written anywhere in this method. Rows 13, 17 and
        ' 18 also contain 1, though not in column 1.
        inputArray(8, 1) = 1
        inputArray(8, 2) = 6
        inputArray(8, 3) = 39
        inputArray(8, 4) = 29
        inputArray(8, 5) = 18
        inputArray(8, 6) = 19
        inputArray(8, 7) = 41

        inputArray(9, 1) = 25
        inputArray(9, 2) = 34
        inputArray(9, 3) = 22
        inputArray(9, 4) = 4
        inputArray(9, 5) = 30
        inputArray(9, 6) = 39
        inputArray(9, 7) = 26

        ' If the caller's array is too small in either dimension, the first out-of-range store
        ' throws. Every row written before that point is already in place, so the caller is left
        ' with a partly filled table rather than an untouched one.
        inputArray(10, 1) = 4
        inputArray(10, 2) = 31
        inputArray(10, 3) = 35
        inputArray(10, 4) = 34
        inputArray(10, 5) = 24
        inputArray(10, 6) = 11
        inputArray(10, 7) = 40

        inputArray(11, 1) = 18
        inputArray(11, 2) = 42
        inputArray(11, 3) = 40
        inputArray(11, 4) = 27
        inputArray(11, 5) = 28
        inputArray(11, 6) = 26
        inputArray(11, 7) = 20

        inputArray(12, 1) = 41
        inputArray(12, 2) = 35
        inputArray(12, 3) = 4
        inputArray(12, 4) = 30
        inputArray(12, 5) = 29
        inputArray(12, 6) = 10
        inputArray(12, 7) = 31

        ' Row 13 holds both 1 and 2, so gap or spacing calculations on this draw, once its values
        ' are sorted, start from a difference of 1.
        inputArray(13, 1) = 18
        inputArray(13, 2) = 29
        inputArray(13, 3) = 1
        inputArray(13, 4) = 13
        inputArray(13, 5) = 2
        inputArray(13, 6) = 32
        inputArray(13, 7) = 26

        inputArray(14, 1) = 22
        inputArray(14, 2) = 10
        inputArray(14, 3) = 26
        inputArray(14, 4) = 12
        inputArray(14, 5) = 31
        inputArray(14, 6) = 8
        inputArray(14, 7) = 25

        inputArray(15, 1) = 44
        inputArray(15, 2) = 45
        inputArray(15, 3) = 32
        inputArray(15, 4) = 25
        inputArray(15, 5) = 39
        inputArray(15, 6) = 23
        inputArray(15, 7) = 17

        inputArray(16, 1) = 25
        inputArray(16, 2) = 39
        inputArray(16, 3) = 38
        inputArray(16, 4) = 17
        inputArray(16, 5) = 32
        inputArray(16, 6) = 14
        inputArray(16, 7) = 20

        inputArray(17, 1) = 8
        inputArray(17, 2) = 27
        inputArray(17, 3) = 1
        inputArray(17, 4) = 4
        inputArray(17, 5) = 30
        inputArray(17, 6) = 10
        inputArray(17, 7) = 14

        inputArray(18, 1) = 42
        inputArray(18, 2) = 8
        inputArray(18, 3) = 15
        inputArray(18, 4) = 40
        inputArray(18, 5) = 37
        inputArray(18, 6) = 1
        inputArray(18, 7) = 13

        ' Rows 18 and 19 both have 42 in column 1. A tally made per column counts 42 twice in
        ' column 1, while a tally made per number also counts it twice in total.
        inputArray(19, 1) = 42
        inputArray(19, 2) = 4
        inputArray(19, 3) = 9
        inputArray(19, 4) = 7
        inputArray(19, 5) = 31
        inputArray(19, 6) = 11
        inputArray(19, 7) = 14

        inputArray(20, 1) = 26
        inputArray(20, 2) = 28
        inputArray(20, 3) = 8
        inputArray(20, 4) = 22
        inputArray(20, 5) = 12
        inputArray(20, 6) = 11
        inputArray(20, 7) = 9

        inputArray(21, 1) = 20
        inputArray(21, 2) = 45
        inputArray(21, 3) = 16
        inputArray(21, 4) = 36
        inputArray(21, 5) = 11
        inputArray(21, 6) = 43
        inputArray(21, 7) = 41

        inputArray(22, 1) = 9
        inputArray(22, 2) = 14
        inputArray(22, 3) = 39
        inputArray(22, 4) = 3
        inputArray(22, 5) = 26
        inputArray(22, 6) = 30
        inputArray(22, 7) = 16

        inputArray(23, 1) = 19
        inputArray(23, 2) = 23
        inputArray(23, 3) = 29
        inputArray(23, 4) = 15
        inputArray(23, 5) = 21
        inputArray(23, 6) = 11
        inputArray(23, 7) = 39

        inputArray(24, 1) = 25
        inputArray(24, 2) = 24
        inputArray(24, 3) = 36
        inputArray(24, 4) = 22
        inputArray(24, 5) = 7
        inputArray(24, 6) = 14
        inputArray(24, 7) = 23

        ' Row 25 is 14, 2, 42, 7, 8, 10, 3, which sums to 86. It is low because six of its seven
        ' numbers are 14 or below.
        inputArray(25, 1) = 14
        inputArray(25, 2) = 2
        inputArray(25, 3) = 42
        inputArray(25, 4) = 7
        inputArray(25, 5) = 8
        inputArray(25, 6) = 10
        inputArray(25, 7) = 3

        inputArray(26, 1) = 4
        inputArray(26, 2) = 36
        inputArray(26, 3) = 21
        inputArray(26, 4) = 34
        inputArray(26, 5) = 16
        inputArray(26, 6) = 38
        inputArray(26, 7) = 43

        inputArray(27, 1) = 35
        inputArray(27, 2) = 30
        inputArray(27, 3) = 21
        inputArray(27, 4) = 29
        inputArray(27, 5) = 25
        inputArray(27, 6) = 31
        inputArray(27, 7) = 23

        inputArray(28, 1) = 16
        inputArray(28, 2) = 27
        inputArray(28, 3) = 40
        inputArray(28, 4) = 11
        inputArray(28, 5) = 4
        inputArray(28, 6) = 37
        inputArray(28, 7) = 19

        ' The values are plain Integer literals. Whatever element type the caller's array has must
        ' be able to hold numbers from 1 to 45.
        inputArray(29, 1) = 34
        inputArray(29, 2) = 35
        inputArray(29, 3) = 38
        inputArray(29, 4) = 7
        inputArray(29, 5) = 27
        inputArray(29, 6) = 2
        inputArray(29, 7) = 14

        inputArray(30, 1) = 16
        inputArray(30, 2) = 22
        inputArray(30, 3) = 1
        inputArray(30, 4) = 38
        inputArray(30, 5) = 4
        inputArray(30, 6) = 33
        inputArray(30, 7) = 37

        inputArray(31, 1) = 24
        inputArray(31, 2) = 39
        inputArray(31, 3) = 42
        inputArray(31, 4) = 5
        inputArray(31, 5) = 27
        inputArray(31, 6) = 32
        inputArray(31, 7) = 8

        inputArray(32, 1) = 22
        inputArray(32, 2) = 32
        inputArray(32, 3) = 23
        inputArray(32, 4) = 1
        inputArray(32, 5) = 6
        inputArray(32, 6) = 33
        inputArray(32, 7) = 35

        inputArray(33, 1) = 28
        inputArray(33, 2) = 37
        inputArray(33, 3) = 6
        inputArray(33, 4) = 42
        inputArray(33, 5) = 19
        inputArray(33, 6) = 32
        inputArray(33, 7) = 2

        inputArray(34, 1) = 17
        inputArray(34, 2) = 24
        inputArray(34, 3) = 23
        inputArray(34, 4) = 28
        inputArray(34, 5) = 44
        inputArray(34, 6) = 21
        inputArray(34, 7) = 9

        ' Row 35 has 45 in column 4 and row 34 has 44 in column 5. The high numbers are scattered
        ' across columns, which is why position says nothing about size.
        inputArray(35, 1) = 9
        inputArray(35, 2) = 40
        inputArray(35, 3) = 30
        inputArray(35, 4) = 45
        inputArray(35, 5) = 3
        inputArray(35, 6) = 38
        inputArray(35, 7) = 23

        inputArray(36, 1) = 26
        inputArray(36, 2) = 2
        inputArray(36, 3) = 25
        inputArray(36, 4) = 24
        inputArray(36, 5) = 27
        inputArray(36, 6) = 16
        inputArray(36, 7) = 21

        inputArray(37, 1) = 14
        inputArray(37, 2) = 23
        inputArray(37, 3) = 6
        inputArray(37, 4) = 22
        inputArray(37, 5) = 42
        inputArray(37, 6) = 26
        inputArray(37, 7) = 18

        inputArray(38, 1) = 13
        inputArray(38, 2) = 42
        inputArray(38, 3) = 41
        inputArray(38, 4) = 7
        inputArray(38, 5) = 27
        inputArray(38, 6) = 40
        inputArray(38, 7) = 24

        inputArray(39, 1) = 35
        inputArray(39, 2) = 23
        inputArray(39, 3) = 28
        inputArray(39, 4) = 22
        inputArray(39, 5) = 41
        inputArray(39, 6) = 21
        inputArray(39, 7) = 16

        inputArray(40, 1) = 1
        inputArray(40, 2) = 13
        inputArray(40, 3) = 41
        inputArray(40, 4) = 35
        inputArray(40, 5) = 10
        inputArray(40, 6) = 40
        inputArray(40, 7) = 39

        ' Row 41 holds both 44 and 45, so any check of the top end has to look across the whole
        ' row rather than stop at the first high value it finds.
        inputArray(41, 1) = 44
        inputArray(41, 2) = 21
        inputArray(41, 3) = 42
        inputArray(41, 4) = 45
        inputArray(41, 5) = 18
        inputArray(41, 6) = 8
        inputArray(41, 7) = 2

        inputArray(42, 1) = 15
        inputArray(42, 2) = 40
        inputArray(42, 3) = 3
        inputArray(42, 4) = 8
        inputArray(42, 5) = 34
        inputArray(42, 6) = 20
        inputArray(42, 7) = 27

        inputArray(43, 1) = 7
        inputArray(43, 2) = 1
        inputArray(43, 3) = 15
        inputArray(43, 4) = 23
        inputArray(43, 5) = 5
        inputArray(43, 6) = 12
        inputArray(43, 7) = 19

        inputArray(44, 1) = 44
        inputArray(44, 2) = 45
        inputArray(44, 3) = 1
        inputArray(44, 4) = 11
        inputArray(44, 5) = 5
        inputArray(44, 6) = 9
        inputArray(44, 7) = 4

        inputArray(45, 1) = 27
        inputArray(45, 2) = 21
        inputArray(45, 3) = 45
        inputArray(45, 4) = 19
        inputArray(45, 5) = 7
        inputArray(45, 6) = 2
        inputArray(45, 7) = 43

        inputArray(46, 1) = 11
        inputArray(46, 2) = 29
        inputArray(46, 3) = 37
        inputArray(46, 4) = 41
        inputArray(46, 5) = 6
        inputArray(46, 6) = 5
        inputArray(46, 7) = 25

        inputArray(47, 1) = 25
        inputArray(47, 2) = 45
        inputArray(47, 3) = 32
        inputArray(47, 4) = 16
        inputArray(47, 5) = 27
        inputArray(47, 6) = 12
        inputArray(47, 7) = 6

        ' Row 48's numbers 3, 2, 8 in columns 1 to 3 are all single digits, yet the row still
        ' contains 30 in column 5. A partial scan of the first few columns would misjudge the
        ' draw's range.
        inputArray(48, 1) = 3
        inputArray(48, 2) = 2
        inputArray(48, 3) = 8
        inputArray(48, 4) = 25
        inputArray(48, 5) = 30
        inputArray(48, 6) = 17
        inputArray(48, 7) = 6

        inputArray(49, 1) = 32
        inputArray(49, 2) = 12
        inputArray(49, 3) = 43
        inputArray(49, 4) = 40
        inputArray(49, 5) = 13
        inputArray(49, 6) = 27
        inputArray(49, 7) = 28

        inputArray(50, 1) = 5
        inputArray(50, 2) = 36
        inputArray(50, 3) = 3
        inputArray(50, 4) = 22
        inputArray(50, 5) = 6
        inputArray(50, 6) = 24
        inputArray(50, 7) = 20

        inputArray(51, 1) = 20
        inputArray(51, 2) = 42
        inputArray(51, 3) = 39
        inputArray(51, 4) = 12
        inputArray(51, 5) = 17
        inputArray(51, 6) = 23
        inputArray(51, 7) = 33

        inputArray(52, 1) = 7
        inputArray(52, 2) = 31
        inputArray(52, 3) = 33
        inputArray(52, 4) = 40
        inputArray(52, 5) = 17
        inputArray(52, 6) = 21
        inputArray(52, 7) = 20

        inputArray(53, 1) = 11
        inputArray(53, 2) = 17
        inputArray(53, 3) = 37
        inputArray(53, 4) = 15
        inputArray(53, 5) = 39
        inputArray(53, 6) = 6
        inputArray(53, 7) = 21

        inputArray(54, 1) = 18
        inputArray(54, 2) = 45
        inputArray(54, 3) = 26
        inputArray(54, 4) = 30
        inputArray(54, 5) = 9
        inputArray(54, 6) = 14
        inputArray(54, 7) = 41

        ' Row 55 mixes 1 and 45, the lowest and highest values in the table, in columns 1 and 5.
        ' Its spread, largest minus smallest, is therefore 44.
        inputArray(55, 1) = 1
        inputArray(55, 2) = 14
        inputArray(55, 3) = 34
        inputArray(55, 4) = 6
        inputArray(55, 5) = 45
        inputArray(55, 6) = 40
        inputArray(55, 7) = 36

        inputArray(56, 1) = 14
        inputArray(56, 2) = 32
        inputArray(56, 3) = 5
        inputArray(56, 4) = 27
        inputArray(56, 5) = 15
        inputArray(56, 6) = 2
        inputArray(56, 7) = 40

        inputArray(57, 1) = 18
        inputArray(57, 2) = 22
        inputArray(57, 3) = 23
        inputArray(57, 4) = 33
        inputArray(57, 5) = 44
        inputArray(57, 6) = 29
        inputArray(57, 7) = 43

        inputArray(58, 1) = 12
        inputArray(58, 2) = 23
        inputArray(58, 3) = 20
        inputArray(58, 4) = 37
        inputArray(58, 5) = 14
        inputArray(58, 6) = 18
        inputArray(58, 7) = 16

        inputArray(59, 1) = 4
        inputArray(59, 2) = 45
        inputArray(59, 3) = 7
        inputArray(59, 4) = 39
        inputArray(59, 5) = 36
        inputArray(59, 6) = 11
        inputArray(59, 7) = 32

        inputArray(60, 1) = 27
        inputArray(60, 2) = 26
        inputArray(60, 3) = 21
        inputArray(60, 4) = 1
        inputArray(60, 5) = 6
        inputArray(60, 6) = 33
        inputArray(60, 7) = 18

        inputArray(61, 1) = 21
        inputArray(61, 2) = 14
        inputArray(61, 3) = 9
        inputArray(61, 4) = 38
        inputArray(61, 5) = 2
        inputArray(61, 6) = 16
        inputArray(61, 7) = 34

        ' Row 62 repeats three numbers from row 61: 14, 16 and 34. In row 61 they sit in columns
        ' 2, 6 and 7, and in row 62 in columns 7, 3 and 5.
        inputArray(62, 1) = 40
        inputArray(62, 2) = 24
        inputArray(62, 3) = 16
        inputArray(62, 4) = 1
        inputArray(62, 5) = 34
        inputArray(62, 6) = 28
        inputArray(62, 7) = 14

        inputArray(63, 1) = 24
        inputArray(63, 2) = 22
        inputArray(63, 3) = 9
        inputArray(63, 4) = 12
        inputArray(63, 5) = 15
        inputArray(63, 6) = 26
        inputArray(63, 7) = 8

        inputArray(64, 1) = 37
        inputArray(64, 2) = 44
        inputArray(64, 3) = 8
        inputArray(64, 4) = 35
        inputArray(64, 5) = 21
        inputArray(64, 6) = 17
        inputArray(64, 7) = 11

        inputArray(65, 1) = 3
        inputArray(65, 2) = 43
        inputArray(65, 3) = 27
        inputArray(65, 4) = 32
        inputArray(65, 5) = 6
        inputArray(65, 6) = 37
        inputArray(65, 7) = 15

        inputArray(66, 1) = 41
        inputArray(66, 2) = 18
        inputArray(66, 3) = 3
        inputArray(66, 4) = 21
        inputArray(66, 5) = 27
        inputArray(66, 6) = 10
        inputArray(66, 7) = 22

        inputArray(67, 1) = 45
        inputArray(67, 2) = 12
        inputArray(67, 3) = 32
        inputArray(67, 4) = 30
        inputArray(67, 5) = 9
        inputArray(67, 6) = 40
        inputArray(67, 7) = 10

        ' Row 68 holds 42 and 43 in adjacent columns 3 and 4. A consecutive pair can only be found
        ' by comparing values, not by looking at neighbouring columns, since adjacency here is a
        ' coincidence of storage order.
        inputArray(68, 1) = 14
        inputArray(68, 2) = 29
        inputArray(68, 3) = 42
        inputArray(68, 4) = 43
        inputArray(68, 5) = 1
        inputArray(68, 6) = 24
        inputArray(68, 7) = 22

        inputArray(69, 1) = 13
        inputArray(69, 2) = 15
        inputArray(69, 3) = 23
        inputArray(69, 4) = 11
        inputArray(69, 5) = 14
        inputArray(69, 6) = 19
        inputArray(69, 7) = 4

        inputArray(70, 1) = 12
        inputArray(70, 2) = 4
        inputArray(70, 3) = 3
        inputArray(70, 4) = 20
        inputArray(70, 5) = 30
        inputArray(70, 6) = 8
        inputArray(70, 7) = 40

        inputArray(71, 1) = 44
        inputArray(71, 2) = 20
        inputArray(71, 3) = 26
        inputArray(71, 4) = 33
        inputArray(71, 5) = 5
        inputArray(71, 6) = 6
        inputArray(71, 7) = 38

        inputArray(72, 1) = 39
        inputArray(72, 2) = 26
        inputArray(72, 3) = 33
        inputArray(72, 4) = 18
        inputArray(72, 5) = 9
        inputArray(72, 6) = 30
        inputArray(72, 7) = 8

        ' Row 73 contains 45, 43 and 4. The gaps between its sorted values range from 1 (between
        ' 43 and 45 there is 44 missing, a gap of 2) to larger jumps, so gap statistics need
        ' sorting first.
        inputArray(73, 1) = 14
        inputArray(73, 2) = 45
        inputArray(73, 3) = 7
        inputArray(73, 4) = 27
        inputArray(73, 5) = 43
        inputArray(73, 6) = 31
        inputArray(73, 7) = 4

        inputArray(74, 1) = 24
        inputArray(74, 2) = 32
        inputArray(74, 3) = 5
        inputArray(74, 4) = 14
        inputArray(74, 5) = 16
        inputArray(74, 6) = 2
        inputArray(74, 7) = 9

        inputArray(75, 1) = 5
        inputArray(75, 2) = 7
        inputArray(75, 3) = 19
        inputArray(75, 4) = 18
        inputArray(75, 5) = 13
        inputArray(75, 6) = 34
        inputArray(75, 7) = 11

        inputArray(76, 1) = 6
        inputArray(76, 2) = 38
        inputArray(76, 3) = 16
        inputArray(76, 4) = 7
        inputArray(76, 5) = 29
        inputArray(76, 6) = 2
        inputArray(76, 7) = 3

        inputArray(77, 1) = 19
        inputArray(77, 2) = 18
        inputArray(77, 3) = 13
        inputArray(77, 4) = 5
        inputArray(77, 5) = 14
        inputArray(77, 6) = 7
        inputArray(77, 7) = 17

        inputArray(78, 1) = 14
        inputArray(78, 2) = 8
        inputArray(78, 3) = 23
        inputArray(78, 4) = 30
        inputArray(78, 5) = 6
        inputArray(78, 6) = 10
        inputArray(78, 7) = 36

        inputArray(79, 1) = 42
        inputArray(79, 2) = 40
        inputArray(79, 3) = 25
        inputArray(79, 4) = 9
        inputArray(79, 5) = 27
        inputArray(79, 6) = 20
        inputArray(79, 7) = 10

        inputArray(80, 1) = 36
        inputArray(80, 2) = 31
        inputArray(80, 3) = 14
        inputArray(80, 4) = 33
        inputArray(80, 5) = 39
        inputArray(80, 6) = 41
        inputArray(80, 7) = 9

        inputArray(81, 1) = 34
        inputArray(81, 2) = 20
        inputArray(81, 3) = 6
        inputArray(81, 4) = 27
        inputArray(81, 5) = 1
        inputArray(81, 6) = 11
        inputArray(81, 7) = 9

        ' Row 82 is 12, 10, 14, 18, 22, 24, 36. Columns 2 to 7 happen to be in ascending order,
        ' but column 1 is larger than column 2, so reading column 1 gives 12 where the row's
        ' minimum is 10. The row sums to 136.
        inputArray(82, 1) = 12
        inputArray(82, 2) = 10
        inputArray(82, 3) = 14
        inputArray(82, 4) = 18
        inputArray(82, 5) = 22
        inputArray(82, 6) = 24
        inputArray(82, 7) = 36

        inputArray(83, 1) = 43
        inputArray(83, 2) = 45
        inputArray(83, 3) = 25
        inputArray(83, 4) = 19
        inputArray(83, 5) = 8
        inputArray(83, 6) = 26
        inputArray(83, 7) = 34

        inputArray(84, 1) = 24
        inputArray(84, 2) = 37
        inputArray(84, 3) = 32
        inputArray(84, 4) = 38
        inputArray(84, 5) = 42
        inputArray(84, 6) = 1
        inputArray(84, 7) = 30

        inputArray(85, 1) = 30
        inputArray(85, 2) = 2
        inputArray(85, 3) = 4
        inputArray(85, 4) = 34
        inputArray(85, 5) = 26
        inputArray(85, 6) = 43
        inputArray(85, 7) = 20

        inputArray(86, 1) = 38
        inputArray(86, 2) = 39
        inputArray(86, 3) = 2
        inputArray(86, 4) = 28
        inputArray(86, 5) = 25
        inputArray(86, 6) = 3
        inputArray(86, 7) = 32

        inputArray(87, 1) = 29
        inputArray(87, 2) = 9
        inputArray(87, 3) = 20
        inputArray(87, 4) = 39
        inputArray(87, 5) = 34
        inputArray(87, 6) = 6
        inputArray(87, 7) = 18

        ' Row 88 has 43 in column 1 and 5 in column 7, the reverse of an ascending layout. This is
        ' another row where the first and last columns are the largest and smallest values.
        inputArray(88, 1) = 43
        inputArray(88, 2) = 4
        inputArray(88, 3) = 27
        inputArray(88, 4) = 40
        inputArray(88, 5) = 17
        inputArray(88, 6) = 8
        inputArray(88, 7) = 5

        inputArray(89, 1) = 36
        inputArray(89, 2) = 43
        inputArray(89, 3) = 41
        inputArray(89, 4) = 32
        inputArray(89, 5) = 17
        inputArray(89, 6) = 16
        inputArray(89, 7) = 20

        inputArray(90, 1) = 24
        inputArray(90, 2) = 37
        inputArray(90, 3) = 42
        inputArray(90, 4) = 20
        inputArray(90, 5) = 35
        inputArray(90, 6) = 34
        inputArray(90, 7) = 32

        inputArray(91, 1) = 30
        inputArray(91, 2) = 25
        inputArray(91, 3) = 40
        inputArray(91, 4) = 42
        inputArray(91, 5) = 16
        inputArray(91, 6) = 20
        inputArray(91, 7) = 45

        inputArray(92, 1) = 8
        inputArray(92, 2) = 43
        inputArray(92, 3) = 37
        inputArray(92, 4) = 18
        inputArray(92, 5) = 12
        inputArray(92, 6) = 19
        inputArray(92, 7) = 7

        ' Row 93 shares 7 and 19 with row 92. Row 92 holds them in columns 7 and 6, and row 93 in
        ' columns 6 and 7, so the same pair shows up in swapped positions.
        inputArray(93, 1) = 28
        inputArray(93, 2) = 8
        inputArray(93, 3) = 13
        inputArray(93, 4) = 41
        inputArray(93, 5) = 3
        inputArray(93, 6) = 7
        inputArray(93, 7) = 19

        inputArray(94, 1) = 37
        inputArray(94, 2) = 23
        inputArray(94, 3) = 3
        inputArray(94, 4) = 29
        inputArray(94, 5) = 13
        inputArray(94, 6) = 36
        inputArray(94, 7) = 7

        inputArray(95, 1) = 34
        inputArray(95, 2) = 24
        inputArray(95, 3) = 42
        inputArray(95, 4) = 22
        inputArray(95, 5) = 35
        inputArray(95, 6) = 29
        inputArray(95, 7) = 26

        inputArray(96, 1) = 28
        inputArray(96, 2) = 5
        inputArray(96, 3) = 23
        inputArray(96, 4) = 3
        inputArray(96, 5) = 14
        inputArray(96, 6) = 12
        inputArray(96, 7) = 8

        inputArray(97, 1) = 27
        inputArray(97, 2) = 38
        inputArray(97, 3) = 32
        inputArray(97, 4) = 8
        inputArray(97, 5) = 19
        inputArray(97, 6) = 3
        inputArray(97, 7) = 26

        ' Row 99 repeats four numbers from row 98: 17, 20, 24 and 32. This is more overlap than
        ' the two found between rows 1 and 2.
        inputArray(98, 1) = 20
        inputArray(98, 2) = 17
        inputArray(98, 3) = 7
        inputArray(98, 4) = 28
        inputArray(98, 5) = 24
        inputArray(98, 6) = 18
        inputArray(98, 7) = 32

        inputArray(99, 1) = 17
        inputArray(99, 2) = 21
        inputArray(99, 3) = 16
        inputArray(99, 4) = 32
        inputArray(99, 5) = 24
        inputArray(99, 6) = 2
        inputArray(99, 7) = 20

        ' Rows 100 and 101 share no number at all, so an overlap count between them is 0. Row 100
        ' sums to 123.
        inputArray(100, 1) = 3
        inputArray(100, 2) = 28
        inputArray(100, 3) = 5
        inputArray(100, 4) = 12
        inputArray(100, 5) = 27
        inputArray(100, 6) = 39
        inputArray(100, 7) = 9

        ' Row 101 is the last row written. With 101 rows of 7 numbers the method sets 707 cells,
        ' so frequency counts over this block add up to 707, and each of the 45 possible numbers
        ' appears about 707 / 45 ≈ 15.7 times on average.
        inputArray(101, 1) = 16
        inputArray(101, 2) = 33
        inputArray(101, 3) = 23
        inputArray(101, 4) = 32
        inputArray(101, 5) = 14
        inputArray(101, 6) = 26
        ' Row 101 sums to 16 + 33 + 23 + 32 + 14 + 26 + 10 = 154, the same total as row 2. A sum
        ' alone therefore cannot identify a draw. Once this store completes, the method returns
        ' and the caller reads the filled rows from its own array.
        inputArray(101, 7) = 10

    End Sub

End Class
