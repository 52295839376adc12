Option Strict Off
Option Explicit On
Partial Public Class classRecords

    ''' <summary>
    ''' Fills rows 1 to 104 and columns 1 to 7 of the caller's two-dimensional array with the
    ''' built-in results, one result of seven numbers (1 to 47) per row. The caller must size the
    ''' array to at least (104, 7). Index 0 in either dimension is never written, and neither is any
    ''' cell past row 104 or column 7, so a reused larger array keeps whatever it already held
    ''' there.
    ''' </summary>
    Sub loadpass1997(ByRef inputArray As Array)

        ' The parameter is typed as Array, so each indexed assignment is bound at run time. That
        ' compiles only because the file sets Option Strict Off; with it On, every line below
        ' would fail to build. The array must have exactly two dimensions, and its element type
        ' must accept an Integer, as Integer or Object do.
        inputArray(1, 1) = 28
        ' No ReDim or New appears in the sub, so the caller must create and size the array before
        ' the call. The method never assigns a different array to inputArray, so passing it ByRef
        ' does not change which array the caller holds; only the contents of its cells change.
        inputArray(1, 2) = 30
        inputArray(1, 3) = 26
        inputArray(1, 4) = 38
        inputArray(1, 5) = 33
        inputArray(1, 6) = 16
        ' Values in a row are kept in the order listed, not sorted. Row 1 reads 28, 30, 26, 38,
        ' 33, 16, 47, so code that needs a row in ascending order must sort it itself. Keep all
        ' seven columns together when editing, because later code can only pair numbers through
        ' their shared row index.
        inputArray(1, 7) = 47

        ' Rows are written in rising index order with no gaps, so the row index is the only
        ' ordering the table carries. The same number can turn up in many rows: 47 closes both row
        ' 1 and row 28, and rows 19 and 20 both open with 21.
        inputArray(2, 1) = 38
        ' No totals are stored, so summing a row is the caller's job. This row sums to 38 + 13 +
        ' 42 + 5 + 39 + 2 + 8 = 147, while row 1 sums to 28 + 30 + 26 + 38 + 33 + 16 + 47 = 218,
        ' so totals differ widely even between neighbouring rows.
        inputArray(2, 2) = 13
        inputArray(2, 3) = 42
        inputArray(2, 4) = 5
        inputArray(2, 5) = 39
        inputArray(2, 6) = 2
        inputArray(2, 7) = 8

        ' This row is the second to contain 33, after row 1, and row 4 is the third. A frequency
        ' count has to add one for each occurrence. A set of numbers already seen would only
        ' record that 33 is present and would lose the count of 3 across rows 1 to 4.
        inputArray(3, 1) = 20
        inputArray(3, 2) = 29
        inputArray(3, 3) = 24
        inputArray(3, 4) = 9
        inputArray(3, 5) = 44
        inputArray(3, 6) = 14
        inputArray(3, 7) = 33

        ' This row shares 33, 26 and 44 with earlier rows. 33 sits in column 5 here and in row 1.
        ' However, 26 moves from column 3 in row 1 to column 6 here, and 44 moves from column 5 in
        ' row 3 to column 7. Matching rows cell by cell would therefore miss two of the three
        ' shared values.
        inputArray(4, 1) = 27
        inputArray(4, 2) = 45
        inputArray(4, 3) = 17
        inputArray(4, 4) = 12
        inputArray(4, 5) = 33
        inputArray(4, 6) = 26
        inputArray(4, 7) = 44

        inputArray(5, 1) = 16
        inputArray(5, 2) = 12
        inputArray(5, 3) = 38
        inputArray(5, 4) = 2
        inputArray(5, 5) = 37
        inputArray(5, 6) = 42
        inputArray(5, 7) = 22

        ' Column position says nothing about size. The two smallest values in this row, 2 and 3,
        ' sit in columns 6 and 7, while the run 44, 45, 46 fills columns 2 to 4. Code that treats
        ' column 1 as the lowest value or column 7 as the highest reads this row wrongly.
        inputArray(6, 1) = 39
        inputArray(6, 2) = 44
        inputArray(6, 3) = 45
        inputArray(6, 4) = 46
        inputArray(6, 5) = 28
        inputArray(6, 6) = 2
        inputArray(6, 7) = 3

        inputArray(7, 1) = 12
        inputArray(7, 2) = 20
        inputArray(7, 3) = 36
        inputArray(7, 4) = 14
        inputArray(7, 5) = 41
        inputArray(7, 6) = 29
        inputArray(7, 7) = 10

        inputArray(8, 1) = 14
        inputArray(8, 2) = 5
        inputArray(8, 3) = 27
        inputArray(8, 4) = 37
        inputArray(8, 5) = 12
        inputArray(8, 6) = 33
        inputArray(8, 7) = 11

        ' Here 47 opens the row instead of closing it, as it did in row 1. Finding the largest
        ' value in a row means scanning all seven columns; reading column 7 alone would give 14
        ' for this row.
        inputArray(9, 1) = 47
        inputArray(9, 2) = 12
        inputArray(9, 3) = 4
        inputArray(9, 4) = 13
        inputArray(9, 5) = 8
        inputArray(9, 6) = 34
        inputArray(9, 7) = 14

        ' Every value in this row is 29 or more, and it sums to 34 + 43 + 40 + 29 + 37 + 39 + 32 =
        ' 254. Row minimums therefore range widely: row 2 goes down to 2, but this row only to 29.
        inputArray(10, 1) = 34
        inputArray(10, 2) = 43
        inputArray(10, 3) = 40
        inputArray(10, 4) = 29
        inputArray(10, 5) = 37
        inputArray(10, 6) = 39
        inputArray(10, 7) = 32

        inputArray(11, 1) = 28
        inputArray(11, 2) = 14
        inputArray(11, 3) = 8
        inputArray(11, 4) = 10
        inputArray(11, 5) = 27
        inputArray(11, 6) = 29
        inputArray(11, 7) = 17

        inputArray(12, 1) = 34
        inputArray(12, 2) = 26
        inputArray(12, 3) = 25
        inputArray(12, 4) = 30
        inputArray(12, 5) = 2
        inputArray(12, 6) = 11
        inputArray(12, 7) = 37

        ' The value 1 first appears at (13, 2); none of rows 1 to 12 contains it. A count over
        ' those first twelve rows alone gives 1 a frequency of zero, so code that divides by such
        ' a count has to handle that case.
        inputArray(13, 1) = 39
        inputArray(13, 2) = 1
        inputArray(13, 3) = 27
        inputArray(13, 4) = 14
        inputArray(13, 5) = 29
        inputArray(13, 6) = 5
        inputArray(13, 7) = 44

        inputArray(14, 1) = 35
        inputArray(14, 2) = 9
        inputArray(14, 3) = 24
        inputArray(14, 4) = 16
        inputArray(14, 5) = 14
        inputArray(14, 6) = 29
        inputArray(14, 7) = 17

        inputArray(15, 1) = 36
        inputArray(15, 2) = 4
        inputArray(15, 3) = 8
        inputArray(15, 4) = 9
        inputArray(15, 5) = 41
        inputArray(15, 6) = 39
        inputArray(15, 7) = 7

        inputArray(16, 1) = 32
        inputArray(16, 2) = 34
        inputArray(16, 3) = 28
        inputArray(16, 4) = 29
        inputArray(16, 5) = 20
        inputArray(16, 6) = 24
        inputArray(16, 7) = 4

        inputArray(17, 1) = 7
        inputArray(17, 2) = 39
        inputArray(17, 3) = 32
        inputArray(17, 4) = 21
        inputArray(17, 5) = 19
        inputArray(17, 6) = 24
        inputArray(17, 7) = 46

        inputArray(18, 1) = 40
        inputArray(18, 2) = 9
        inputArray(18, 3) = 36
        inputArray(18, 4) = 16
        inputArray(18, 5) = 18
        inputArray(18, 6) = 1
        inputArray(18, 7) = 6

        inputArray(19, 1) = 21
        inputArray(19, 2) = 26
        inputArray(19, 3) = 23
        inputArray(19, 4) = 34
        inputArray(19, 5) = 7
        inputArray(19, 6) = 32
        inputArray(19, 7) = 3

        ' This row shares 21, 34 and 3 with row 19. 21 and 34 sit in columns 1 and 4 in both rows,
        ' but 3 moves from column 7 to column 2. A column-by-column comparison finds two matches,
        ' while comparing the rows as sets finds three.
        inputArray(20, 1) = 21
        inputArray(20, 2) = 3
        inputArray(20, 3) = 36
        inputArray(20, 4) = 34
        inputArray(20, 5) = 9
        inputArray(20, 6) = 8
        inputArray(20, 7) = 12

        inputArray(21, 1) = 43
        inputArray(21, 2) = 9
        inputArray(21, 3) = 6
        inputArray(21, 4) = 28
        inputArray(21, 5) = 21
        inputArray(21, 6) = 15
        inputArray(21, 7) = 17

        inputArray(22, 1) = 1
        inputArray(22, 2) = 46
        inputArray(22, 3) = 23
        inputArray(22, 4) = 22
        inputArray(22, 5) = 45
        inputArray(22, 6) = 39
        inputArray(22, 7) = 26

        ' Rows 16, 17 and 23 all contain both 32 and 24, at the column pairs (1, 6), (3, 6) and
        ' (1, 2). Counting how often the two appear together therefore has to test whether each
        ' value is in the row, not look at fixed positions.
        inputArray(23, 1) = 32
        inputArray(23, 2) = 24
        inputArray(23, 3) = 44
        inputArray(23, 4) = 26
        inputArray(23, 5) = 15
        inputArray(23, 6) = 28
        inputArray(23, 7) = 11

        inputArray(24, 1) = 40
        inputArray(24, 2) = 41
        inputArray(24, 3) = 29
        inputArray(24, 4) = 2
        inputArray(24, 5) = 46
        inputArray(24, 6) = 35
        inputArray(24, 7) = 45

        inputArray(25, 1) = 16
        inputArray(25, 2) = 46
        inputArray(25, 3) = 25
        inputArray(25, 4) = 9
        inputArray(25, 5) = 36
        inputArray(25, 6) = 4
        inputArray(25, 7) = 12

        inputArray(26, 1) = 10
        inputArray(26, 2) = 22
        inputArray(26, 3) = 43
        inputArray(26, 4) = 5
        inputArray(26, 5) = 18
        inputArray(26, 6) = 3
        inputArray(26, 7) = 12

        inputArray(27, 1) = 13
        inputArray(27, 2) = 25
        inputArray(27, 3) = 18
        inputArray(27, 4) = 6
        inputArray(27, 5) = 39
        inputArray(27, 6) = 21
        inputArray(27, 7) = 5

        ' This row holds both ends of the range: 1 in column 1 and 47 in column 7. Its spread from
        ' lowest to highest is 47 − 1 = 46, the largest any row of values from 1 to 47 can have.
        inputArray(28, 1) = 1
        inputArray(28, 2) = 42
        inputArray(28, 3) = 36
        inputArray(28, 4) = 10
        inputArray(28, 5) = 9
        inputArray(28, 6) = 3
        inputArray(28, 7) = 47

        inputArray(29, 1) = 18
        inputArray(29, 2) = 4
        inputArray(29, 3) = 2
        inputArray(29, 4) = 22
        inputArray(29, 5) = 45
        inputArray(29, 6) = 13
        inputArray(29, 7) = 25

        inputArray(30, 1) = 40
        inputArray(30, 2) = 8
        inputArray(30, 3) = 2
        inputArray(30, 4) = 46
        inputArray(30, 5) = 3
        inputArray(30, 6) = 1
        inputArray(30, 7) = 18

        inputArray(31, 1) = 10
        inputArray(31, 2) = 30
        inputArray(31, 3) = 16
        inputArray(31, 4) = 22
        inputArray(31, 5) = 5
        inputArray(31, 6) = 37
        inputArray(31, 7) = 14

        inputArray(32, 1) = 22
        inputArray(32, 2) = 10
        inputArray(32, 3) = 31
        inputArray(32, 4) = 21
        inputArray(32, 5) = 16
        inputArray(32, 6) = 47
        inputArray(32, 7) = 12

        inputArray(33, 1) = 29
        inputArray(33, 2) = 39
        inputArray(33, 3) = 19
        inputArray(33, 4) = 15
        inputArray(33, 5) = 4
        inputArray(33, 6) = 17
        inputArray(33, 7) = 33

        inputArray(34, 1) = 43
        inputArray(34, 2) = 19
        inputArray(34, 3) = 35
        inputArray(34, 4) = 31
        inputArray(34, 5) = 12
        inputArray(34, 6) = 41
        inputArray(34, 7) = 4

        inputArray(35, 1) = 27
        inputArray(35, 2) = 41
        inputArray(35, 3) = 32
        inputArray(35, 4) = 35
        inputArray(35, 5) = 37
        inputArray(35, 6) = 1
        inputArray(35, 7) = 5

        inputArray(36, 1) = 10
        inputArray(36, 2) = 15
        inputArray(36, 3) = 3
        inputArray(36, 4) = 38
        inputArray(36, 5) = 37
        inputArray(36, 6) = 7
        inputArray(36, 7) = 42

        ' This row is low throughout. Its largest value is 21, and it sums to 7 + 11 + 14 + 10 +
        ' 16 + 21 + 17 = 96.
        inputArray(37, 1) = 7
        inputArray(37, 2) = 11
        inputArray(37, 3) = 14
        inputArray(37, 4) = 10
        inputArray(37, 5) = 16
        inputArray(37, 6) = 21
        inputArray(37, 7) = 17

        inputArray(38, 1) = 28
        inputArray(38, 2) = 15
        inputArray(38, 3) = 30
        inputArray(38, 4) = 16
        inputArray(38, 5) = 14
        inputArray(38, 6) = 44
        inputArray(38, 7) = 33

        inputArray(39, 1) = 32
        inputArray(39, 2) = 14
        inputArray(39, 3) = 30
        inputArray(39, 4) = 1
        inputArray(39, 5) = 11
        inputArray(39, 6) = 27
        inputArray(39, 7) = 38

        inputArray(40, 1) = 9
        inputArray(40, 2) = 27
        inputArray(40, 3) = 42
        inputArray(40, 4) = 23
        inputArray(40, 5) = 28
        inputArray(40, 6) = 5
        inputArray(40, 7) = 22

        inputArray(41, 1) = 4
        inputArray(41, 2) = 19
        inputArray(41, 3) = 8
        inputArray(41, 4) = 2
        inputArray(41, 5) = 36
        inputArray(41, 6) = 37
        inputArray(41, 7) = 44

        inputArray(42, 1) = 29
        inputArray(42, 2) = 36
        inputArray(42, 3) = 22
        inputArray(42, 4) = 15
        inputArray(42, 5) = 6
        inputArray(42, 6) = 40
        inputArray(42, 7) = 35

        inputArray(43, 1) = 39
        inputArray(43, 2) = 6
        inputArray(43, 3) = 25
        inputArray(43, 4) = 47
        inputArray(43, 5) = 35
        inputArray(43, 6) = 24
        inputArray(43, 7) = 43

        inputArray(44, 1) = 31
        inputArray(44, 2) = 46
        inputArray(44, 3) = 42
        inputArray(44, 4) = 14
        inputArray(44, 5) = 35
        inputArray(44, 6) = 25
        inputArray(44, 7) = 45

        ' This row is the opposite case. Its smallest value is 31, and it sums to 42 + 34 + 31 +
        ' 45 + 37 + 44 + 35 = 268. Any bucketing of row totals must cover at least 96 to 268,
        ' since both totals occur in this table.
        inputArray(45, 1) = 42
        inputArray(45, 2) = 34
        inputArray(45, 3) = 31
        inputArray(45, 4) = 45
        inputArray(45, 5) = 37
        inputArray(45, 6) = 44
        inputArray(45, 7) = 35

        inputArray(46, 1) = 8
        inputArray(46, 2) = 45
        inputArray(46, 3) = 17
        inputArray(46, 4) = 26
        inputArray(46, 5) = 7
        inputArray(46, 6) = 39
        inputArray(46, 7) = 22

        inputArray(47, 1) = 20
        inputArray(47, 2) = 31
        inputArray(47, 3) = 40
        inputArray(47, 4) = 27
        inputArray(47, 5) = 12
        inputArray(47, 6) = 38
        inputArray(47, 7) = 47

        inputArray(48, 1) = 3
        inputArray(48, 2) = 22
        inputArray(48, 3) = 18
        inputArray(48, 4) = 38
        inputArray(48, 5) = 16
        inputArray(48, 6) = 45
        inputArray(48, 7) = 5

        inputArray(49, 1) = 11
        inputArray(49, 2) = 37
        inputArray(49, 3) = 10
        inputArray(49, 4) = 38
        inputArray(49, 5) = 28
        inputArray(49, 6) = 19
        inputArray(49, 7) = 34

        inputArray(50, 1) = 42
        inputArray(50, 2) = 38
        inputArray(50, 3) = 17
        inputArray(50, 4) = 32
        inputArray(50, 5) = 39
        inputArray(50, 6) = 30
        inputArray(50, 7) = 4

        ' The assignments run one after another with no error handling, so an array with too few
        ' rows fails partway through. For example, with an array sized (50, 7), rows 1 to 50 are
        ' written and the write to (51, 1) throws. The exception reaches the caller with only the
        ' first 50 rows filled.
        inputArray(51, 1) = 18
        inputArray(51, 2) = 7
        inputArray(51, 3) = 1
        inputArray(51, 4) = 17
        inputArray(51, 5) = 4
        inputArray(51, 6) = 9
        inputArray(51, 7) = 40

        inputArray(52, 1) = 14
        inputArray(52, 2) = 41
        inputArray(52, 3) = 18
        inputArray(52, 4) = 26
        inputArray(52, 5) = 28
        inputArray(52, 6) = 3
        inputArray(52, 7) = 23

        inputArray(53, 1) = 5
        inputArray(53, 2) = 20
        inputArray(53, 3) = 16
        inputArray(53, 4) = 19
        inputArray(53, 5) = 30
        inputArray(53, 6) = 10
        inputArray(53, 7) = 34

        inputArray(54, 1) = 26
        inputArray(54, 2) = 23
        inputArray(54, 3) = 34
        inputArray(54, 4) = 6
        inputArray(54, 5) = 42
        inputArray(54, 6) = 35
        inputArray(54, 7) = 27

        inputArray(55, 1) = 17
        inputArray(55, 2) = 19
        inputArray(55, 3) = 34
        inputArray(55, 4) = 1
        inputArray(55, 5) = 12
        inputArray(55, 6) = 22
        inputArray(55, 7) = 15

        inputArray(56, 1) = 3
        inputArray(56, 2) = 45
        inputArray(56, 3) = 10
        inputArray(56, 4) = 33
        inputArray(56, 5) = 1
        inputArray(56, 6) = 14
        inputArray(56, 7) = 30

        inputArray(57, 1) = 37
        inputArray(57, 2) = 35
        inputArray(57, 3) = 13
        inputArray(57, 4) = 19
        inputArray(57, 5) = 46
        inputArray(57, 6) = 3
        inputArray(57, 7) = 39

        inputArray(58, 1) = 28
        inputArray(58, 2) = 25
        inputArray(58, 3) = 17
        inputArray(58, 4) = 10
        inputArray(58, 5) = 6
        inputArray(58, 6) = 34
        inputArray(58, 7) = 9

        ' This row begins with 37 and ends with 39, just like row 57, and row 58 between them
        ' contains neither value. Rows 57 and 59 share only those two values, so matching first
        ' and last columns say nothing about the five columns in between.
        inputArray(59, 1) = 37
        inputArray(59, 2) = 40
        inputArray(59, 3) = 15
        inputArray(59, 4) = 14
        inputArray(59, 5) = 45
        inputArray(59, 6) = 17
        inputArray(59, 7) = 39

        inputArray(60, 1) = 16
        inputArray(60, 2) = 22
        inputArray(60, 3) = 15
        inputArray(60, 4) = 28
        inputArray(60, 5) = 2
        inputArray(60, 6) = 36
        inputArray(60, 7) = 14

        ' This row and row 60 both open with 16. Rows 19 and 20, 80 and 81, and 101 and 102 follow
        ' the same pattern. Since the same value can lead consecutive rows, column 1 cannot serve
        ' as a key for finding a row; the row index is the only handle that tells rows apart.
        inputArray(61, 1) = 16
        inputArray(61, 2) = 34
        inputArray(61, 3) = 33
        inputArray(61, 4) = 37
        inputArray(61, 5) = 12
        inputArray(61, 6) = 27
        inputArray(61, 7) = 43

        inputArray(62, 1) = 24
        inputArray(62, 2) = 16
        inputArray(62, 3) = 37
        inputArray(62, 4) = 32
        inputArray(62, 5) = 21
        inputArray(62, 6) = 45
        inputArray(62, 7) = 29

        inputArray(63, 1) = 26
        inputArray(63, 2) = 30
        inputArray(63, 3) = 2
        inputArray(63, 4) = 36
        inputArray(63, 5) = 9
        inputArray(63, 6) = 22
        inputArray(63, 7) = 38

        inputArray(64, 1) = 32
        inputArray(64, 2) = 28
        inputArray(64, 3) = 43
        inputArray(64, 4) = 3
        inputArray(64, 5) = 8
        inputArray(64, 6) = 42
        inputArray(64, 7) = 41

        inputArray(65, 1) = 40
        inputArray(65, 2) = 29
        inputArray(65, 3) = 5
        inputArray(65, 4) = 2
        inputArray(65, 5) = 4
        inputArray(65, 6) = 27
        inputArray(65, 7) = 9

        inputArray(66, 1) = 19
        inputArray(66, 2) = 35
        inputArray(66, 3) = 37
        inputArray(66, 4) = 31
        inputArray(66, 5) = 42
        inputArray(66, 6) = 38
        inputArray(66, 7) = 18

        inputArray(67, 1) = 18
        inputArray(67, 2) = 30
        inputArray(67, 3) = 34
        inputArray(67, 4) = 24
        inputArray(67, 5) = 12
        inputArray(67, 6) = 35
        inputArray(67, 7) = 20

        inputArray(68, 1) = 38
        inputArray(68, 2) = 17
        inputArray(68, 3) = 34
        inputArray(68, 4) = 3
        inputArray(68, 5) = 29
        inputArray(68, 6) = 22
        inputArray(68, 7) = 14

        inputArray(69, 1) = 19
        inputArray(69, 2) = 32
        inputArray(69, 3) = 16
        inputArray(69, 4) = 33
        inputArray(69, 5) = 3
        inputArray(69, 6) = 15
        inputArray(69, 7) = 26

        inputArray(70, 1) = 18
        inputArray(70, 2) = 10
        inputArray(70, 3) = 45
        inputArray(70, 4) = 42
        inputArray(70, 5) = 8
        inputArray(70, 6) = 26
        inputArray(70, 7) = 14

        inputArray(71, 1) = 42
        inputArray(71, 2) = 30
        inputArray(71, 3) = 28
        inputArray(71, 4) = 9
        inputArray(71, 5) = 47
        inputArray(71, 6) = 6
        inputArray(71, 7) = 35

        inputArray(72, 1) = 14
        inputArray(72, 2) = 26
        inputArray(72, 3) = 2
        inputArray(72, 4) = 6
        inputArray(72, 5) = 42
        inputArray(72, 6) = 33
        inputArray(72, 7) = 40

        inputArray(73, 1) = 29
        inputArray(73, 2) = 45
        inputArray(73, 3) = 2
        inputArray(73, 4) = 42
        inputArray(73, 5) = 18
        inputArray(73, 6) = 7
        inputArray(73, 7) = 10

        inputArray(74, 1) = 43
        inputArray(74, 2) = 47
        inputArray(74, 3) = 37
        inputArray(74, 4) = 1
        inputArray(74, 5) = 27
        inputArray(74, 6) = 44
        inputArray(74, 7) = 22

        ' By this row, 47 has appeared in column 7 (rows 1, 28 and 47), column 1 (rows 9 and 75),
        ' column 6 (row 32), column 4 (row 43), column 5 (row 71) and column 2 (row 74). Code
        ' looking for it cannot rely on any single position.
        inputArray(75, 1) = 47
        inputArray(75, 2) = 14
        inputArray(75, 3) = 31
        inputArray(75, 4) = 15
        inputArray(75, 5) = 6
        inputArray(75, 6) = 9
        inputArray(75, 7) = 42

        inputArray(76, 1) = 28
        inputArray(76, 2) = 19
        inputArray(76, 3) = 8
        inputArray(76, 4) = 33
        inputArray(76, 5) = 5
        inputArray(76, 6) = 32
        inputArray(76, 7) = 44

        inputArray(77, 1) = 32
        inputArray(77, 2) = 14
        inputArray(77, 3) = 10
        inputArray(77, 4) = 9
        inputArray(77, 5) = 41
        inputArray(77, 6) = 30
        inputArray(77, 7) = 37

        inputArray(78, 1) = 42
        inputArray(78, 2) = 1
        inputArray(78, 3) = 27
        inputArray(78, 4) = 15
        inputArray(78, 5) = 46
        inputArray(78, 6) = 34
        inputArray(78, 7) = 33

        inputArray(79, 1) = 31
        inputArray(79, 2) = 45
        inputArray(79, 3) = 38
        inputArray(79, 4) = 28
        inputArray(79, 5) = 6
        inputArray(79, 6) = 24
        inputArray(79, 7) = 13

        inputArray(80, 1) = 26
        inputArray(80, 2) = 24
        inputArray(80, 3) = 22
        inputArray(80, 4) = 43
        inputArray(80, 5) = 8
        inputArray(80, 6) = 37
        inputArray(80, 7) = 6

        ' This row shares four values with row 80: 26, 24, 8 and 6. 26, 8 and 6 keep their columns
        ' (1, 5 and 7), but 24 moves from column 2 to column 4. A per-column comparison counts
        ' three shared values where there are four.
        inputArray(81, 1) = 26
        inputArray(81, 2) = 12
        inputArray(81, 3) = 42
        inputArray(81, 4) = 24
        inputArray(81, 5) = 8
        inputArray(81, 6) = 29
        inputArray(81, 7) = 6

        inputArray(82, 1) = 8
        inputArray(82, 2) = 14
        inputArray(82, 3) = 25
        inputArray(82, 4) = 31
        inputArray(82, 5) = 32
        inputArray(82, 6) = 5
        inputArray(82, 7) = 18

        inputArray(83, 1) = 6
        inputArray(83, 2) = 11
        inputArray(83, 3) = 24
        inputArray(83, 4) = 18
        inputArray(83, 5) = 27
        inputArray(83, 6) = 29
        inputArray(83, 7) = 7

        inputArray(84, 1) = 35
        inputArray(84, 2) = 13
        inputArray(84, 3) = 41
        inputArray(84, 4) = 21
        inputArray(84, 5) = 7
        inputArray(84, 6) = 27
        inputArray(84, 7) = 38

        inputArray(85, 1) = 14
        inputArray(85, 2) = 38
        inputArray(85, 3) = 16
        inputArray(85, 4) = 25
        inputArray(85, 5) = 24
        inputArray(85, 6) = 35
        inputArray(85, 7) = 29

        ' This row shares four values with row 85: 14, 25, 29 and 35. None of them stays in its
        ' column; for example, 25 moves from column 4 to column 1 and 14 from column 1 to column
        ' 2. A per-column comparison of these two rows finds no match at all.
        inputArray(86, 1) = 25
        inputArray(86, 2) = 14
        inputArray(86, 3) = 29
        inputArray(86, 4) = 35
        inputArray(86, 5) = 41
        inputArray(86, 6) = 23
        inputArray(86, 7) = 8

        inputArray(87, 1) = 32
        inputArray(87, 2) = 4
        inputArray(87, 3) = 14
        inputArray(87, 4) = 34
        inputArray(87, 5) = 41
        inputArray(87, 6) = 2
        inputArray(87, 7) = 5

        inputArray(88, 1) = 34
        inputArray(88, 2) = 23
        inputArray(88, 3) = 29
        inputArray(88, 4) = 7
        inputArray(88, 5) = 15
        inputArray(88, 6) = 26
        inputArray(88, 7) = 18

        inputArray(89, 1) = 37
        inputArray(89, 2) = 24
        inputArray(89, 3) = 45
        inputArray(89, 4) = 38
        inputArray(89, 5) = 3
        inputArray(89, 6) = 5
        inputArray(89, 7) = 6

        inputArray(90, 1) = 24
        inputArray(90, 2) = 25
        inputArray(90, 3) = 14
        inputArray(90, 4) = 16
        inputArray(90, 5) = 27
        inputArray(90, 6) = 33
        inputArray(90, 7) = 47

        inputArray(91, 1) = 29
        inputArray(91, 2) = 36
        inputArray(91, 3) = 35
        inputArray(91, 4) = 47
        inputArray(91, 5) = 7
        inputArray(91, 6) = 17
        inputArray(91, 7) = 44

        inputArray(92, 1) = 24
        inputArray(92, 2) = 37
        inputArray(92, 3) = 9
        inputArray(92, 4) = 20
        inputArray(92, 5) = 18
        inputArray(92, 6) = 39
        inputArray(92, 7) = 35

        ' 24 opens rows 62, 90, 92, 93 and 104, and this row and the one before it open with it
        ' back to back. This is another reason that column 1 cannot identify a row.
        inputArray(93, 1) = 24
        inputArray(93, 2) = 40
        inputArray(93, 3) = 12
        inputArray(93, 4) = 33
        inputArray(93, 5) = 46
        inputArray(93, 6) = 3
        inputArray(93, 7) = 1

        inputArray(94, 1) = 7
        inputArray(94, 2) = 41
        inputArray(94, 3) = 42
        inputArray(94, 4) = 35
        inputArray(94, 5) = 30
        inputArray(94, 6) = 14
        inputArray(94, 7) = 20

        inputArray(95, 1) = 5
        inputArray(95, 2) = 40
        inputArray(95, 3) = 19
        inputArray(95, 4) = 26
        inputArray(95, 5) = 2
        inputArray(95, 6) = 1
        inputArray(95, 7) = 24

        inputArray(96, 1) = 40
        inputArray(96, 2) = 44
        inputArray(96, 3) = 13
        inputArray(96, 4) = 42
        inputArray(96, 5) = 11
        inputArray(96, 6) = 8
        inputArray(96, 7) = 36

        inputArray(97, 1) = 22
        inputArray(97, 2) = 27
        inputArray(97, 3) = 19
        inputArray(97, 4) = 29
        inputArray(97, 5) = 46
        inputArray(97, 6) = 28
        inputArray(97, 7) = 21

        inputArray(98, 1) = 17
        inputArray(98, 2) = 9
        inputArray(98, 3) = 22
        inputArray(98, 4) = 13
        inputArray(98, 5) = 41
        inputArray(98, 6) = 18
        inputArray(98, 7) = 26

        inputArray(99, 1) = 43
        inputArray(99, 2) = 45
        inputArray(99, 3) = 36
        inputArray(99, 4) = 42
        inputArray(99, 5) = 21
        inputArray(99, 6) = 25
        inputArray(99, 7) = 47

        ' 1 closes this row and row 93. The lowest value can sit in the last column, just as 47
        ' can open a row.
        inputArray(100, 1) = 21
        inputArray(100, 2) = 34
        inputArray(100, 3) = 3
        inputArray(100, 4) = 23
        inputArray(100, 5) = 37
        inputArray(100, 6) = 17
        inputArray(100, 7) = 1

        inputArray(101, 1) = 47
        inputArray(101, 2) = 7
        inputArray(101, 3) = 14
        inputArray(101, 4) = 30
        inputArray(101, 5) = 4
        inputArray(101, 6) = 20
        inputArray(101, 7) = 9

        ' 47 opens this row and the one before it. If each row were sorted in ascending order, 47
        ' would move to column 7 in both, so any code that sorts rows in place changes every later
        ' read of these cells.
        inputArray(102, 1) = 47
        inputArray(102, 2) = 5
        inputArray(102, 3) = 12
        inputArray(102, 4) = 8
        inputArray(102, 5) = 16
        inputArray(102, 6) = 40
        inputArray(102, 7) = 22

        inputArray(103, 1) = 13
        inputArray(103, 2) = 43
        inputArray(103, 3) = 9
        inputArray(103, 4) = 36
        inputArray(103, 5) = 22
        inputArray(103, 6) = 34
        inputArray(103, 7) = 35

        ' Row 104 is the last row written. At seven numbers per row the table holds 104 × 7 = 728
        ' values, so each of the 47 possible numbers appears about 728 / 47 ≈ 15.5 times on
        ' average.
        inputArray(104, 1) = 24
        inputArray(104, 2) = 14
        inputArray(104, 3) = 19
        inputArray(104, 4) = 30
        inputArray(104, 5) = 36
        inputArray(104, 6) = 45
        ' After this last write the sub returns without reporting how many rows it filled. Callers
        ' that loop over the table should stop at row 104 and column 7 instead of using UBound,
        ' because a reused larger array reports bigger bounds.
        inputArray(104, 7) = 23
    End Sub
End Class
