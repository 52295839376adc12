Partial Public Class classRecords


    ''' <summary>
    ''' Writes a fixed history of 101 draws into the array the caller passes in, with seven numbers
    ''' per draw, each between 1 and 45. The first index is the draw (1 to 101) and the second is
    ''' the position within that draw (1 to 7). Index 0 in either dimension is never written, so the
    ''' caller must size the array to at least (101, 7), as Dim a(101, 7) does. Only these 707 cells
    ''' (101 draws times 7 positions) are set; every other cell keeps whatever it held before the
    ''' call.
    ''' </summary>
    Public Sub loadpass1991(ByRef inputArray As System.Array)

        ' The parameter is typed System.Array rather than as a two-dimensional array, so rank and
        ' bounds are only checked when each assignment runs. A one-dimensional array fails on this
        ' first line. An array whose bounds are smaller than 101 and 7 fails at the first index
        ' out of range, and the rows already written stay in it, so a failure leaves the array
        ' partly filled. The sub never assigns a new array to inputArray, so the object that gets
        ' filled is the one the caller passed.
        inputArray(1, 1) = 17
        ' Because the parameter is System.Array, each of these assignments is bound at run time
        ' instead of being checked by the compiler. Reading a cell back through the same
        ' System.Array parameter gives an Object, so code that does arithmetic on the values needs
        ' an array declared with a numeric element type, or must convert each value it reads. The
        ' literals are Integer, so in an Object array every cell holds a boxed Integer.
        inputArray(1, 2) = 24
        inputArray(1, 3) = 13
        inputArray(1, 4) = 39
        inputArray(1, 5) = 30
        inputArray(1, 6) = 6
        ' Positions keep the order given here and are not sorted: this first draw reads 17, 24,
        ' 13, 39, 30, 6, 23. Code that reads the table has to sort a row itself if it needs the
        ' numbers in ascending order.
        inputArray(1, 7) = 23

        ' Each (draw, position) cell is assigned exactly once in this sub, so the assignments can
        ' be reordered or regrouped without changing the result. If an edit wrote the same cell
        ' twice, only the later value would remain, with no error.
        inputArray(2, 1) = 17
        ' Draw 2 starts with 17, as draw 1 does. Comparing the two rows position by position finds
        ' one match, at position 1. Comparing them as sets also finds only 17 in common, because
        ' 24, 13, 39, 30, 6 and 23 are absent from this row.
        inputArray(2, 2) = 12
        inputArray(2, 3) = 2
        inputArray(2, 4) = 20
        inputArray(2, 5) = 40
        inputArray(2, 6) = 3
        inputArray(2, 7) = 27

        ' A second call writes the same 707 values to the same cells, so repeated calls give the
        ' same table. Any change a caller made to one of these cells between calls is overwritten.
        ' Cells outside draws 1 to 101 and positions 1 to 7 are untouched by every call.
        inputArray(3, 1) = 10
        inputArray(3, 2) = 7
        inputArray(3, 3) = 38
        inputArray(3, 4) = 6
        inputArray(3, 5) = 11
        inputArray(3, 6) = 3
        inputArray(3, 7) = 35

        ' A loop over the table should run the draw index from 1 to 101 and the position index
        ' from 1 to 7. Starting either loop at 0 reads cells this sub never sets. In an Integer
        ' array those cells read 0, which lies outside the 1 to 45 range; in a count indexed by
        ' number it would land in slot 0.
        inputArray(4, 1) = 19
        inputArray(4, 2) = 32
        inputArray(4, 3) = 20
        inputArray(4, 4) = 25
        inputArray(4, 5) = 23
        inputArray(4, 6) = 35
        ' Both ends of the 1 to 45 range occur in the table: this draw ends in 1 and draw 9
        ' contains 45. Any count or lookup indexed by the number itself therefore needs slots 1
        ' through 45 inclusive.
        inputArray(4, 7) = 1

        ' Nothing in the sub checks that a value lies in 1 to 45 or that a row holds seven
        ' different numbers. The values are plain literals, so an edit that typed 46 or 0 would be
        ' stored without error. It would fail only later, in code that uses the number as an index
        ' into a table sized 1 to 45.
        inputArray(5, 1) = 26
        inputArray(5, 2) = 40
        inputArray(5, 3) = 34
        inputArray(5, 4) = 18
        inputArray(5, 5) = 5
        inputArray(5, 6) = 36
        inputArray(5, 7) = 3

        inputArray(6, 1) = 30
        inputArray(6, 2) = 32
        inputArray(6, 3) = 17
        inputArray(6, 4) = 37
        inputArray(6, 5) = 42
        inputArray(6, 6) = 33
        inputArray(6, 7) = 15

        inputArray(7, 1) = 9
        inputArray(7, 2) = 13
        inputArray(7, 3) = 20
        inputArray(7, 4) = 4
        inputArray(7, 5) = 23
        inputArray(7, 6) = 11
        inputArray(7, 7) = 34

        ' As an example of sorting one row, draw 8 is written as 41, 40, 12, 16, 3, 33, 38 and
        ' sorts to 3, 12, 16, 33, 38, 40, 41. Its lowest value, 3, is at position 5 and its
        ' highest, 41, is at position 1, so neither end of a row can be read from a fixed
        ' position.
        inputArray(8, 1) = 41
        inputArray(8, 2) = 40
        inputArray(8, 3) = 12
        inputArray(8, 4) = 16
        inputArray(8, 5) = 3
        inputArray(8, 6) = 33
        inputArray(8, 7) = 38

        ' Draws 9 and 10 share 12, 32 and 15, but only 15 sits at the same position, 7, in both
        ' rows. A set comparison therefore counts three common numbers, while a
        ' position-by-position comparison counts one.
        inputArray(9, 1) = 1
        inputArray(9, 2) = 20
        inputArray(9, 3) = 32
        inputArray(9, 4) = 45
        inputArray(9, 5) = 12
        inputArray(9, 6) = 42
        inputArray(9, 7) = 15

        inputArray(10, 1) = 12
        inputArray(10, 2) = 32
        inputArray(10, 3) = 24
        inputArray(10, 4) = 19
        inputArray(10, 5) = 44
        inputArray(10, 6) = 28
        inputArray(10, 7) = 15

        inputArray(11, 1) = 35
        inputArray(11, 2) = 2
        inputArray(11, 3) = 38
        inputArray(11, 4) = 39
        inputArray(11, 5) = 45
        inputArray(11, 6) = 22
        inputArray(11, 7) = 4

        inputArray(12, 1) = 27
        inputArray(12, 2) = 20
        inputArray(12, 3) = 8
        inputArray(12, 4) = 1
        inputArray(12, 5) = 29
        inputArray(12, 6) = 25
        inputArray(12, 7) = 5

        inputArray(13, 1) = 18
        inputArray(13, 2) = 43
        inputArray(13, 3) = 21
        inputArray(13, 4) = 31
        inputArray(13, 5) = 11
        inputArray(13, 6) = 44
        inputArray(13, 7) = 28

        ' Whole-table totals follow from the fixed shape. A frequency count over every draw and
        ' position adds up to 707 occurrences, so across 45 possible numbers the average is 707 /
        ' 45, about 15.7 appearances per number.
        inputArray(14, 1) = 6
        inputArray(14, 2) = 19
        inputArray(14, 3) = 32
        inputArray(14, 4) = 3
        inputArray(14, 5) = 44
        inputArray(14, 6) = 30
        inputArray(14, 7) = 42

        inputArray(15, 1) = 38
        inputArray(15, 2) = 41
        inputArray(15, 3) = 44
        inputArray(15, 4) = 4
        inputArray(15, 5) = 1
        inputArray(15, 6) = 34
        inputArray(15, 7) = 32

        inputArray(16, 1) = 35
        inputArray(16, 2) = 33
        inputArray(16, 3) = 11
        inputArray(16, 4) = 8
        inputArray(16, 5) = 1
        inputArray(16, 6) = 12
        inputArray(16, 7) = 45

        inputArray(17, 1) = 14
        inputArray(17, 2) = 11
        inputArray(17, 3) = 2
        inputArray(17, 4) = 28
        inputArray(17, 5) = 39
        inputArray(17, 6) = 27
        inputArray(17, 7) = 20

        ' Draws 18 and 19 both hold 43 at position 2. Both also contain 7, at position 1 in draw
        ' 18 and at position 7 in draw 19. Matching by position gives one hit and matching by set
        ' gives two.
        inputArray(18, 1) = 7
        inputArray(18, 2) = 43
        inputArray(18, 3) = 37
        inputArray(18, 4) = 34
        inputArray(18, 5) = 26
        inputArray(18, 6) = 21
        inputArray(18, 7) = 12

        inputArray(19, 1) = 35
        inputArray(19, 2) = 43
        inputArray(19, 3) = 22
        inputArray(19, 4) = 14
        inputArray(19, 5) = 15
        inputArray(19, 6) = 39
        inputArray(19, 7) = 7

        inputArray(20, 1) = 27
        inputArray(20, 2) = 13
        inputArray(20, 3) = 42
        inputArray(20, 4) = 29
        inputArray(20, 5) = 2
        inputArray(20, 6) = 44
        inputArray(20, 7) = 15

        ' As an example of a derived row value, draw 21 sums to 11 + 17 + 4 + 8 + 29 + 2 + 5 = 76,
        ' and its largest value is only 29.
        inputArray(21, 1) = 11
        inputArray(21, 2) = 17
        inputArray(21, 3) = 4
        inputArray(21, 4) = 8
        inputArray(21, 5) = 29
        inputArray(21, 6) = 2
        inputArray(21, 7) = 5

        inputArray(22, 1) = 29
        inputArray(22, 2) = 28
        inputArray(22, 3) = 38
        inputArray(22, 4) = 25
        inputArray(22, 5) = 35
        inputArray(22, 6) = 42
        inputArray(22, 7) = 9

        inputArray(23, 1) = 21
        inputArray(23, 2) = 7
        inputArray(23, 3) = 33
        inputArray(23, 4) = 28
        inputArray(23, 5) = 34
        inputArray(23, 6) = 19
        inputArray(23, 7) = 27

        ' Draws 1, 2, 24, 30, 31 and 37 all hold 17 at position 1. A count limited to the first
        ' position already finds 17 at least six times. A count over all seven positions must also
        ' include cells such as draw 6, position 3, where 17 appears again.
        inputArray(24, 1) = 17
        inputArray(24, 2) = 20
        inputArray(24, 3) = 10
        inputArray(24, 4) = 34
        inputArray(24, 5) = 23
        inputArray(24, 6) = 12
        inputArray(24, 7) = 39

        inputArray(25, 1) = 37
        inputArray(25, 2) = 31
        inputArray(25, 3) = 39
        inputArray(25, 4) = 13
        inputArray(25, 5) = 36
        inputArray(25, 6) = 44
        inputArray(25, 7) = 3

        inputArray(26, 1) = 10
        inputArray(26, 2) = 39
        inputArray(26, 3) = 31
        inputArray(26, 4) = 41
        inputArray(26, 5) = 4
        inputArray(26, 6) = 34
        inputArray(26, 7) = 12

        inputArray(27, 1) = 41
        inputArray(27, 2) = 18
        inputArray(27, 3) = 31
        inputArray(27, 4) = 39
        inputArray(27, 5) = 29
        inputArray(27, 6) = 45
        inputArray(27, 7) = 1

        inputArray(28, 1) = 27
        inputArray(28, 2) = 40
        inputArray(28, 3) = 1
        inputArray(28, 4) = 29
        inputArray(28, 5) = 22
        inputArray(28, 6) = 41
        inputArray(28, 7) = 12

        inputArray(29, 1) = 34
        inputArray(29, 2) = 3
        inputArray(29, 3) = 12
        inputArray(29, 4) = 41
        inputArray(29, 5) = 43
        inputArray(29, 6) = 14
        inputArray(29, 7) = 29

        ' Draws 30 and 31 match at positions 1 and 3, with 17 and 25 in both. They share no other
        ' number: 38, 31, 24, 41 and 29 do not appear in draw 31.
        inputArray(30, 1) = 17
        inputArray(30, 2) = 38
        inputArray(30, 3) = 25
        inputArray(30, 4) = 31
        inputArray(30, 5) = 24
        inputArray(30, 6) = 41
        inputArray(30, 7) = 29

        inputArray(31, 1) = 17
        inputArray(31, 2) = 39
        inputArray(31, 3) = 25
        inputArray(31, 4) = 45
        inputArray(31, 5) = 9
        inputArray(31, 6) = 3
        inputArray(31, 7) = 8

        inputArray(32, 1) = 13
        inputArray(32, 2) = 25
        inputArray(32, 3) = 9
        inputArray(32, 4) = 45
        inputArray(32, 5) = 2
        inputArray(32, 6) = 10
        inputArray(32, 7) = 28

        inputArray(33, 1) = 29
        inputArray(33, 2) = 8
        inputArray(33, 3) = 33
        inputArray(33, 4) = 36
        inputArray(33, 5) = 21
        inputArray(33, 6) = 42
        inputArray(33, 7) = 19

        inputArray(34, 1) = 4
        inputArray(34, 2) = 31
        inputArray(34, 3) = 12
        inputArray(34, 4) = 40
        inputArray(34, 5) = 9
        inputArray(34, 6) = 24
        inputArray(34, 7) = 30

        inputArray(35, 1) = 18
        inputArray(35, 2) = 7
        inputArray(35, 3) = 8
        inputArray(35, 4) = 34
        inputArray(35, 5) = 35
        inputArray(35, 6) = 29
        inputArray(35, 7) = 30

        inputArray(36, 1) = 10
        inputArray(36, 2) = 44
        inputArray(36, 3) = 21
        inputArray(36, 4) = 7
        inputArray(36, 5) = 24
        inputArray(36, 6) = 12
        inputArray(36, 7) = 16

        inputArray(37, 1) = 17
        inputArray(37, 2) = 27
        inputArray(37, 3) = 15
        inputArray(37, 4) = 11
        inputArray(37, 5) = 12
        inputArray(37, 6) = 39
        inputArray(37, 7) = 16

        inputArray(38, 1) = 22
        inputArray(38, 2) = 5
        inputArray(38, 3) = 25
        inputArray(38, 4) = 17
        inputArray(38, 5) = 6
        inputArray(38, 6) = 20
        inputArray(38, 7) = 30

        inputArray(39, 1) = 10
        inputArray(39, 2) = 41
        inputArray(39, 3) = 17
        inputArray(39, 4) = 19
        inputArray(39, 5) = 14
        inputArray(39, 6) = 35
        inputArray(39, 7) = 3

        ' Draw 40 opens with 45, the top of the range, while draw 9 opens with 1. The first
        ' position can hold any value from the lowest to the highest.
        inputArray(40, 1) = 45
        inputArray(40, 2) = 12
        inputArray(40, 3) = 3
        inputArray(40, 4) = 41
        inputArray(40, 5) = 17
        inputArray(40, 6) = 28
        inputArray(40, 7) = 25

        inputArray(41, 1) = 12
        inputArray(41, 2) = 39
        inputArray(41, 3) = 2
        inputArray(41, 4) = 34
        inputArray(41, 5) = 8
        inputArray(41, 6) = 10
        inputArray(41, 7) = 25

        inputArray(42, 1) = 19
        inputArray(42, 2) = 8
        inputArray(42, 3) = 21
        inputArray(42, 4) = 1
        inputArray(42, 5) = 44
        inputArray(42, 6) = 7
        inputArray(42, 7) = 38

        inputArray(43, 1) = 8
        inputArray(43, 2) = 37
        inputArray(43, 3) = 3
        inputArray(43, 4) = 12
        inputArray(43, 5) = 43
        inputArray(43, 6) = 14
        inputArray(43, 7) = 1

        ' Draws 44 and 45 both hold 45 at position 6. Both also contain 27, at position 3 in draw
        ' 44 and position 5 in draw 45. Comparing these rows by position gives one match, and
        ' comparing them by set gives two.
        inputArray(44, 1) = 21
        inputArray(44, 2) = 1
        inputArray(44, 3) = 27
        inputArray(44, 4) = 22
        inputArray(44, 5) = 4
        inputArray(44, 6) = 45
        inputArray(44, 7) = 19

        inputArray(45, 1) = 14
        inputArray(45, 2) = 44
        inputArray(45, 3) = 9
        inputArray(45, 4) = 33
        inputArray(45, 5) = 27
        inputArray(45, 6) = 45
        inputArray(45, 7) = 6

        inputArray(46, 1) = 22
        inputArray(46, 2) = 14
        inputArray(46, 3) = 8
        inputArray(46, 4) = 37
        inputArray(46, 5) = 25
        inputArray(46, 6) = 31
        inputArray(46, 7) = 34

        inputArray(47, 1) = 24
        inputArray(47, 2) = 32
        inputArray(47, 3) = 25
        inputArray(47, 4) = 42
        inputArray(47, 5) = 2
        inputArray(47, 6) = 10
        inputArray(47, 7) = 6

        inputArray(48, 1) = 33
        inputArray(48, 2) = 20
        inputArray(48, 3) = 39
        inputArray(48, 4) = 26
        inputArray(48, 5) = 27
        inputArray(48, 6) = 19
        inputArray(48, 7) = 42

        inputArray(49, 1) = 31
        inputArray(49, 2) = 43
        inputArray(49, 3) = 11
        inputArray(49, 4) = 2
        inputArray(49, 5) = 27
        inputArray(49, 6) = 7
        inputArray(49, 7) = 23

        inputArray(50, 1) = 28
        inputArray(50, 2) = 19
        inputArray(50, 3) = 34
        inputArray(50, 4) = 37
        inputArray(50, 5) = 9
        inputArray(50, 6) = 25
        inputArray(50, 7) = 20

        inputArray(51, 1) = 6
        inputArray(51, 2) = 42
        inputArray(51, 3) = 13
        inputArray(51, 4) = 3
        inputArray(51, 5) = 17
        inputArray(51, 6) = 19
        inputArray(51, 7) = 1

        inputArray(52, 1) = 18
        inputArray(52, 2) = 33
        inputArray(52, 3) = 13
        inputArray(52, 4) = 5
        inputArray(52, 5) = 29
        inputArray(52, 6) = 41
        inputArray(52, 7) = 28

        inputArray(53, 1) = 7
        inputArray(53, 2) = 38
        inputArray(53, 3) = 18
        inputArray(53, 4) = 5
        inputArray(53, 5) = 25
        inputArray(53, 6) = 28
        inputArray(53, 7) = 20

        inputArray(54, 1) = 11
        inputArray(54, 2) = 19
        inputArray(54, 3) = 4
        inputArray(54, 4) = 32
        inputArray(54, 5) = 33
        inputArray(54, 6) = 18
        inputArray(54, 7) = 30

        inputArray(55, 1) = 9
        inputArray(55, 2) = 31
        inputArray(55, 3) = 21
        inputArray(55, 4) = 2
        inputArray(55, 5) = 37
        inputArray(55, 6) = 25
        inputArray(55, 7) = 27

        inputArray(56, 1) = 26
        inputArray(56, 2) = 10
        inputArray(56, 3) = 44
        inputArray(56, 4) = 8
        inputArray(56, 5) = 33
        inputArray(56, 6) = 21
        inputArray(56, 7) = 31

        inputArray(57, 1) = 44
        inputArray(57, 2) = 27
        inputArray(57, 3) = 18
        inputArray(57, 4) = 41
        inputArray(57, 5) = 28
        inputArray(57, 6) = 38
        inputArray(57, 7) = 14

        inputArray(58, 1) = 20
        inputArray(58, 2) = 23
        inputArray(58, 3) = 16
        inputArray(58, 4) = 22
        inputArray(58, 5) = 45
        inputArray(58, 6) = 12
        inputArray(58, 7) = 37

        ' Draw 59 contains 1, 2 and 4 at positions 2, 5 and 7, so three of its values are at or
        ' below 4. Sorted, it reads 1, 2, 4, 16, 29, 30, 36.
        inputArray(59, 1) = 16
        inputArray(59, 2) = 1
        inputArray(59, 3) = 29
        inputArray(59, 4) = 30
        inputArray(59, 5) = 2
        inputArray(59, 6) = 36
        inputArray(59, 7) = 4

        inputArray(60, 1) = 36
        inputArray(60, 2) = 34
        inputArray(60, 3) = 23
        inputArray(60, 4) = 44
        inputArray(60, 5) = 17
        inputArray(60, 6) = 16
        inputArray(60, 7) = 2

        inputArray(61, 1) = 32
        inputArray(61, 2) = 14
        inputArray(61, 3) = 21
        inputArray(61, 4) = 31
        inputArray(61, 5) = 8
        inputArray(61, 6) = 42
        inputArray(61, 7) = 9

        inputArray(62, 1) = 21
        inputArray(62, 2) = 26
        inputArray(62, 3) = 42
        inputArray(62, 4) = 1
        inputArray(62, 5) = 17
        inputArray(62, 6) = 9
        inputArray(62, 7) = 16

        inputArray(63, 1) = 20
        inputArray(63, 2) = 1
        inputArray(63, 3) = 16
        inputArray(63, 4) = 25
        inputArray(63, 5) = 13
        inputArray(63, 6) = 29
        inputArray(63, 7) = 6

        inputArray(64, 1) = 6
        inputArray(64, 2) = 17
        inputArray(64, 3) = 22
        inputArray(64, 4) = 26
        inputArray(64, 5) = 37
        inputArray(64, 6) = 2
        inputArray(64, 7) = 45

        ' A caller can meet the size precondition before the call by checking that Rank is 2,
        ' GetUpperBound(0) is at least 101 and GetUpperBound(1) is at least 7. With those checks
        ' passing, no assignment here goes out of range, and the array is never left partly
        ' filled.
        inputArray(65, 1) = 22
        inputArray(65, 2) = 40
        inputArray(65, 3) = 18
        inputArray(65, 4) = 23
        inputArray(65, 5) = 29
        inputArray(65, 6) = 8
        inputArray(65, 7) = 5

        inputArray(66, 1) = 14
        inputArray(66, 2) = 4
        inputArray(66, 3) = 7
        inputArray(66, 4) = 37
        inputArray(66, 5) = 13
        inputArray(66, 6) = 29
        inputArray(66, 7) = 41

        inputArray(67, 1) = 3
        inputArray(67, 2) = 39
        inputArray(67, 3) = 11
        inputArray(67, 4) = 17
        inputArray(67, 5) = 43
        inputArray(67, 6) = 14
        inputArray(67, 7) = 10

        inputArray(68, 1) = 25
        inputArray(68, 2) = 20
        inputArray(68, 3) = 3
        inputArray(68, 4) = 17
        inputArray(68, 5) = 5
        inputArray(68, 6) = 32
        inputArray(68, 7) = 10

        inputArray(69, 1) = 36
        inputArray(69, 2) = 23
        inputArray(69, 3) = 26
        inputArray(69, 4) = 31
        inputArray(69, 5) = 41
        inputArray(69, 6) = 10
        inputArray(69, 7) = 27

        inputArray(70, 1) = 24
        inputArray(70, 2) = 23
        inputArray(70, 3) = 27
        inputArray(70, 4) = 4
        inputArray(70, 5) = 1
        inputArray(70, 6) = 26
        inputArray(70, 7) = 34

        inputArray(71, 1) = 15
        inputArray(71, 2) = 14
        inputArray(71, 3) = 25
        inputArray(71, 4) = 23
        inputArray(71, 5) = 9
        inputArray(71, 6) = 44
        inputArray(71, 7) = 7

        inputArray(72, 1) = 5
        inputArray(72, 2) = 45
        inputArray(72, 3) = 40
        inputArray(72, 4) = 29
        inputArray(72, 5) = 24
        inputArray(72, 6) = 27
        inputArray(72, 7) = 22

        inputArray(73, 1) = 42
        inputArray(73, 2) = 8
        inputArray(73, 3) = 37
        inputArray(73, 4) = 20
        inputArray(73, 5) = 3
        inputArray(73, 6) = 28
        inputArray(73, 7) = 4

        inputArray(74, 1) = 4
        inputArray(74, 2) = 16
        inputArray(74, 3) = 26
        inputArray(74, 4) = 9
        inputArray(74, 5) = 10
        inputArray(74, 6) = 25
        inputArray(74, 7) = 18

        inputArray(75, 1) = 21
        inputArray(75, 2) = 4
        inputArray(75, 3) = 25
        inputArray(75, 4) = 32
        inputArray(75, 5) = 18
        inputArray(75, 6) = 5
        inputArray(75, 7) = 33

        ' Draw 76 has no value below 27. Sorted, it is 27, 33, 37, 38, 39, 43, 45, and it sums to
        ' 262, against 76 for draw 21. Per-row sums in this table therefore range at least from 76
        ' to 262.
        inputArray(76, 1) = 27
        inputArray(76, 2) = 43
        inputArray(76, 3) = 45
        inputArray(76, 4) = 37
        inputArray(76, 5) = 39
        inputArray(76, 6) = 38
        inputArray(76, 7) = 33

        inputArray(77, 1) = 28
        inputArray(77, 2) = 35
        inputArray(77, 3) = 12
        inputArray(77, 4) = 11
        inputArray(77, 5) = 30
        inputArray(77, 6) = 22
        inputArray(77, 7) = 36

        inputArray(78, 1) = 22
        inputArray(78, 2) = 21
        inputArray(78, 3) = 33
        inputArray(78, 4) = 7
        inputArray(78, 5) = 42
        inputArray(78, 6) = 39
        inputArray(78, 7) = 19

        inputArray(79, 1) = 26
        inputArray(79, 2) = 25
        inputArray(79, 3) = 20
        inputArray(79, 4) = 42
        inputArray(79, 5) = 14
        inputArray(79, 6) = 16
        inputArray(79, 7) = 2

        inputArray(80, 1) = 12
        inputArray(80, 2) = 43
        inputArray(80, 3) = 25
        inputArray(80, 4) = 45
        inputArray(80, 5) = 35
        inputArray(80, 6) = 32
        inputArray(80, 7) = 1

        inputArray(81, 1) = 15
        inputArray(81, 2) = 41
        inputArray(81, 3) = 19
        inputArray(81, 4) = 1
        inputArray(81, 5) = 24
        inputArray(81, 6) = 36
        inputArray(81, 7) = 6

        inputArray(82, 1) = 26
        inputArray(82, 2) = 33
        inputArray(82, 3) = 9
        inputArray(82, 4) = 42
        inputArray(82, 5) = 19
        inputArray(82, 6) = 38
        inputArray(82, 7) = 21

        inputArray(83, 1) = 6
        inputArray(83, 2) = 37
        inputArray(83, 3) = 29
        inputArray(83, 4) = 22
        inputArray(83, 5) = 12
        inputArray(83, 6) = 35
        inputArray(83, 7) = 44

        inputArray(84, 1) = 2
        inputArray(84, 2) = 15
        inputArray(84, 3) = 33
        inputArray(84, 4) = 8
        inputArray(84, 5) = 42
        inputArray(84, 6) = 6
        inputArray(84, 7) = 10

        inputArray(85, 1) = 26
        inputArray(85, 2) = 16
        inputArray(85, 3) = 9
        inputArray(85, 4) = 43
        inputArray(85, 5) = 18
        inputArray(85, 6) = 8
        inputArray(85, 7) = 4

        inputArray(86, 1) = 18
        inputArray(86, 2) = 19
        inputArray(86, 3) = 5
        inputArray(86, 4) = 41
        inputArray(86, 5) = 36
        inputArray(86, 6) = 33
        inputArray(86, 7) = 3

        ' Draw 87 holds both ends of the range, 45 at position 1 and 1 at position 6. Its spread,
        ' highest minus lowest, is 44, the largest any row with values in 1 to 45 can have.
        inputArray(87, 1) = 45
        inputArray(87, 2) = 21
        inputArray(87, 3) = 24
        inputArray(87, 4) = 5
        inputArray(87, 5) = 3
        inputArray(87, 6) = 1
        inputArray(87, 7) = 43

        inputArray(88, 1) = 31
        inputArray(88, 2) = 27
        inputArray(88, 3) = 3
        inputArray(88, 4) = 14
        inputArray(88, 5) = 20
        inputArray(88, 6) = 41
        inputArray(88, 7) = 24

        inputArray(89, 1) = 28
        inputArray(89, 2) = 39
        inputArray(89, 3) = 12
        inputArray(89, 4) = 23
        inputArray(89, 5) = 30
        inputArray(89, 6) = 35
        inputArray(89, 7) = 36

        inputArray(90, 1) = 13
        inputArray(90, 2) = 34
        inputArray(90, 3) = 7
        inputArray(90, 4) = 2
        inputArray(90, 5) = 43
        inputArray(90, 6) = 30
        inputArray(90, 7) = 21

        inputArray(91, 1) = 7
        inputArray(91, 2) = 43
        inputArray(91, 3) = 35
        inputArray(91, 4) = 17
        inputArray(91, 5) = 32
        inputArray(91, 6) = 26
        inputArray(91, 7) = 27

        ' Draw 92 ends with 1 at position 7, as draws 4, 27, 43, 51 and 80 do. Position 7
        ' therefore takes the lowest value as readily as any other position.
        inputArray(92, 1) = 31
        inputArray(92, 2) = 44
        inputArray(92, 3) = 17
        inputArray(92, 4) = 41
        inputArray(92, 5) = 18
        inputArray(92, 6) = 20
        inputArray(92, 7) = 1

        inputArray(93, 1) = 26
        inputArray(93, 2) = 20
        inputArray(93, 3) = 21
        inputArray(93, 4) = 38
        inputArray(93, 5) = 12
        inputArray(93, 6) = 29
        inputArray(93, 7) = 9

        inputArray(94, 1) = 29
        inputArray(94, 2) = 32
        inputArray(94, 3) = 8
        inputArray(94, 4) = 35
        inputArray(94, 5) = 40
        inputArray(94, 6) = 5
        inputArray(94, 7) = 34

        inputArray(95, 1) = 22
        inputArray(95, 2) = 31
        inputArray(95, 3) = 21
        inputArray(95, 4) = 4
        inputArray(95, 5) = 36
        inputArray(95, 6) = 5
        inputArray(95, 7) = 18

        inputArray(96, 1) = 16
        inputArray(96, 2) = 4
        inputArray(96, 3) = 20
        inputArray(96, 4) = 32
        inputArray(96, 5) = 44
        inputArray(96, 6) = 19
        inputArray(96, 7) = 35

        inputArray(97, 1) = 5
        inputArray(97, 2) = 44
        inputArray(97, 3) = 38
        inputArray(97, 4) = 42
        inputArray(97, 5) = 43
        inputArray(97, 6) = 12
        inputArray(97, 7) = 28

        inputArray(98, 1) = 39
        inputArray(98, 2) = 10
        inputArray(98, 3) = 21
        inputArray(98, 4) = 27
        inputArray(98, 5) = 9
        inputArray(98, 6) = 33
        inputArray(98, 7) = 23

        ' Draws 99 and 100 share 3, 41 and 11. The first two match by position: 3 at position 1
        ' and 41 at position 2. 11 is at position 4 in draw 99 but at position 3 in draw 100, so a
        ' positional comparison counts two matches and a set comparison counts three.
        inputArray(99, 1) = 3
        inputArray(99, 2) = 41
        inputArray(99, 3) = 2
        inputArray(99, 4) = 11
        inputArray(99, 5) = 42
        inputArray(99, 6) = 20
        inputArray(99, 7) = 26

        ' Draw 100 is not in ascending order either: 3, 41, 11, 38, 34, 17, 30. A search for 11
        ' that stopped at the first larger value, as it could on a sorted row, would stop at 41 in
        ' position 2. It would then report 11 missing, though 11 sits at position 3.
        inputArray(100, 1) = 3
        inputArray(100, 2) = 41
        inputArray(100, 3) = 11
        inputArray(100, 4) = 38
        inputArray(100, 5) = 34
        inputArray(100, 6) = 17
        inputArray(100, 7) = 30

        ' Draw 101 is the highest row written. New draws would go past 101, and every caller's
        ' array would then need a larger first upper bound, or those new rows throw.
        inputArray(101, 1) = 40
        inputArray(101, 2) = 25
        inputArray(101, 3) = 1
        inputArray(101, 4) = 17
        inputArray(101, 5) = 28
        inputArray(101, 6) = 8
        ' This is the last cell the sub writes. The sub returns nothing, so the filled array is
        ' its only output, and a call that returns without an exception has set all 707 cells.
        inputArray(101, 7) = 42

    End Sub
End Class
