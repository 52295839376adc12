Partial Public Class classRecords

    ''' <summary>
    ''' Fills the caller's table in place and returns nothing. The method never replaces the array
    ''' reference, so every write lands in the instance the caller passed in. The table must be
    ''' two-dimensional with upper bounds of at least 99 on the first dimension and 7 on the second.
    ''' Because the parameter is typed only as System.Array, rank and bounds cannot be checked when
    ''' compiling. Each write is resolved at run time, so a table that is too small throws partway
    ''' through, and the rows already written stay filled. The element type must accept whole
    ''' numbers from 1 to 42. Nothing is cleared first: cells outside rows 1 to 99 and columns 1 to
    ''' 7 keep whatever the caller put there. Calling the method twice writes the same values again,
    ''' so repeat calls leave the table unchanged.
    ''' </summary>
    Public Sub loadpass1989(ByRef inputArray As System.Array)


        ' Draws and positions both start at 1, so row 0 and column 0 are never written. A reader
        ' that loops from 0 picks up the table's default or leftover values as if they were a
        ' draw.
        inputArray(1, 1) = 1
        ' Since columns 1 to 6 ascend, column 1 holds a row's smallest main number and column 6
        ' its largest. Here they are 1 and 42, so the spread (column 6 minus column 1) is 41, the
        ' widest possible within 1 to 42. Rows 13, 16 and 23 also hold both 1 and 42.
        inputArray(1, 2) = 3
        inputArray(1, 3) = 9
        inputArray(1, 4) = 19
        ' The gaps between neighbouring main numbers come from subtracting adjacent columns: 3 − 1
        ' = 2, 9 − 3 = 6, 19 − 9 = 10, 37 − 19 = 18 and 42 − 37 = 5. These five gaps add up to 41,
        ' the row's spread. That holds for every row, because the sum of the gaps reduces to
        ' column 6 minus column 1.
        inputArray(1, 5) = 37
        ' In every row, columns 1 to 6 are in strictly ascending order with no repeats. Keep that
        ' order when adding or correcting a draw, because it is the only ordering the data
        ' guarantees.
        inputArray(1, 6) = 42
        ' Column 7 holds the bonus number and is not placed in sorted order. Here 30 sits between
        ' the main numbers 19 and 37, so sorting a whole row of seven would move the bonus into a
        ' main position. In every row the bonus never equals one of that row's six main numbers.
        inputArray(1, 7) = 30

        ' Each block of seven writes is one draw, and the row number is that draw's place in the
        ' year's sequence. Rows run from 1 to 99 with no gaps. A skipped row number would keep
        ' whatever the table held before, and analysis would read that as a draw.
        inputArray(2, 1) = 6
        ' With strict ascending order, two consecutive numbers must sit in adjacent columns, so
        ' comparing column k with column k + 1 for k from 1 to 5 finds every such pair. This row
        ' has two: 6 and 7 in columns 1 and 2, and 37 and 38 in columns 5 and 6.
        inputArray(2, 2) = 7
        inputArray(2, 3) = 21
        inputArray(2, 4) = 27
        inputArray(2, 5) = 37
        inputArray(2, 6) = 38
        inputArray(2, 7) = 40

        ' The six main numbers here add to 17 + 18 + 26 + 28 + 35 + 42 = 166. Including column 7
        ' would give 166 + 37 = 203, so a sum meant for the main numbers has to stop at column 6.
        inputArray(3, 1) = 17
        inputArray(3, 2) = 18
        inputArray(3, 3) = 26
        inputArray(3, 4) = 28
        inputArray(3, 5) = 35
        inputArray(3, 6) = 42
        inputArray(3, 7) = 37

        ' An odd and even split should count only columns 1 to 6. Here 1, 11, 25 and 41 are odd
        ' and 26 and 30 are even, a 4 to 2 split. The bonus 28 would turn it into 4 to 3 if column
        ' 7 were included.
        inputArray(4, 1) = 1
        inputArray(4, 2) = 11
        inputArray(4, 3) = 25
        inputArray(4, 4) = 26
        inputArray(4, 5) = 30
        inputArray(4, 6) = 41
        inputArray(4, 7) = 28

        ' A run longer than two shows up as several adjacent differences of 1: 29, 30 and 31 fill
        ' columns 3 to 5. The bonus 32 would extend that run, but it sits in column 7, so a run
        ' check over columns 1 to 6 does not see it.
        inputArray(5, 1) = 16
        inputArray(5, 2) = 27
        inputArray(5, 3) = 29
        inputArray(5, 4) = 30
        inputArray(5, 5) = 31
        inputArray(5, 6) = 39
        inputArray(5, 7) = 32

        inputArray(6, 1) = 2
        inputArray(6, 2) = 5
        inputArray(6, 3) = 12
        inputArray(6, 4) = 20
        inputArray(6, 5) = 24
        inputArray(6, 6) = 28
        inputArray(6, 7) = 39

        inputArray(7, 1) = 4
        inputArray(7, 2) = 19
        inputArray(7, 3) = 26
        inputArray(7, 4) = 27
        inputArray(7, 5) = 30
        inputArray(7, 6) = 40
        inputArray(7, 7) = 34

        ' The bonus here is 2, below every main number in the row, the smallest of which is 3.
        ' Column 1 is therefore not the minimum of all seven cells either, and a minimum over the
        ' whole row has to include column 7.
        inputArray(8, 1) = 3
        inputArray(8, 2) = 17
        inputArray(8, 3) = 20
        inputArray(8, 4) = 35
        inputArray(8, 5) = 37
        inputArray(8, 6) = 40
        inputArray(8, 7) = 2

        ' This row shares 37 and 40 with row 8, in columns 5 and 6 of both rows. A repeat check
        ' that compares row r with row r − 1 has to start at row 2, because row 0 is never
        ' written.
        inputArray(9, 1) = 7
        inputArray(9, 2) = 11
        inputArray(9, 3) = 24
        inputArray(9, 4) = 28
        inputArray(9, 5) = 37
        inputArray(9, 6) = 40
        inputArray(9, 7) = 16

        inputArray(10, 1) = 5
        inputArray(10, 2) = 20
        inputArray(10, 3) = 27
        inputArray(10, 4) = 29
        inputArray(10, 5) = 34
        inputArray(10, 6) = 40
        ' The number 1 can appear as a main number only in column 1. It does so in fourteen rows,
        ' right at the even-spread baseline of about 14.1. It is also the bonus in four rows (this
        ' one and rows 17, 35 and 95), which lifts its total across all seven columns to 18.
        inputArray(10, 7) = 1

        inputArray(11, 1) = 10
        inputArray(11, 2) = 12
        inputArray(11, 3) = 14
        inputArray(11, 4) = 23
        inputArray(11, 5) = 24
        inputArray(11, 6) = 40
        inputArray(11, 7) = 32

        inputArray(12, 1) = 2
        inputArray(12, 2) = 3
        inputArray(12, 3) = 14
        inputArray(12, 4) = 28
        inputArray(12, 5) = 39
        inputArray(12, 6) = 41
        inputArray(12, 7) = 24

        inputArray(13, 1) = 1
        inputArray(13, 2) = 4
        inputArray(13, 3) = 22
        inputArray(13, 4) = 31
        inputArray(13, 5) = 36
        inputArray(13, 6) = 42
        inputArray(13, 7) = 7

        inputArray(14, 1) = 5
        inputArray(14, 2) = 17
        inputArray(14, 3) = 19
        inputArray(14, 4) = 30
        inputArray(14, 5) = 33
        inputArray(14, 6) = 42
        inputArray(14, 7) = 9

        inputArray(15, 1) = 15
        inputArray(15, 2) = 16
        inputArray(15, 3) = 18
        inputArray(15, 4) = 21
        inputArray(15, 5) = 33
        inputArray(15, 6) = 38
        inputArray(15, 7) = 2

        ' The number 42 can appear as a main number only in column 6, because five smaller
        ' distinct values must come before it in the same row. It fills column 6 in fourteen rows,
        ' this one included, and is the bonus once, in row 30, for 15 appearances in all.
        inputArray(16, 1) = 1
        inputArray(16, 2) = 11
        inputArray(16, 3) = 17
        inputArray(16, 4) = 29
        inputArray(16, 5) = 37
        inputArray(16, 6) = 42
        inputArray(16, 7) = 39

        ' Column 6 is not always high. Here the largest main number is 22, and in row 69 it is 17,
        ' so any use of column 6 as a row's upper limit has to allow values well below 42.
        inputArray(17, 1) = 7
        inputArray(17, 2) = 9
        inputArray(17, 3) = 15
        inputArray(17, 4) = 19
        inputArray(17, 5) = 20
        inputArray(17, 6) = 22
        inputArray(17, 7) = 1

        inputArray(18, 1) = 15
        inputArray(18, 2) = 28
        inputArray(18, 3) = 33
        inputArray(18, 4) = 35
        inputArray(18, 5) = 39
        inputArray(18, 6) = 42
        inputArray(18, 7) = 2

        inputArray(19, 1) = 2
        inputArray(19, 2) = 7
        inputArray(19, 3) = 9
        inputArray(19, 4) = 12
        inputArray(19, 5) = 18
        inputArray(19, 6) = 31
        inputArray(19, 7) = 19

        inputArray(20, 1) = 4
        inputArray(20, 2) = 7
        inputArray(20, 3) = 8
        inputArray(20, 4) = 28
        inputArray(20, 5) = 37
        inputArray(20, 6) = 38
        inputArray(20, 7) = 5

        inputArray(21, 1) = 6
        inputArray(21, 2) = 12
        inputArray(21, 3) = 16
        inputArray(21, 4) = 19
        inputArray(21, 5) = 31
        inputArray(21, 6) = 36
        inputArray(21, 7) = 22

        inputArray(22, 1) = 5
        inputArray(22, 2) = 13
        inputArray(22, 3) = 22
        inputArray(22, 4) = 35
        inputArray(22, 5) = 38
        inputArray(22, 6) = 42
        inputArray(22, 7) = 20

        ' One gap can take up most of a row: from 10 in column 4 to 39 in column 5 the gap is 29,
        ' out of a spread of 42 − 1 = 41.
        inputArray(23, 1) = 1
        inputArray(23, 2) = 4
        inputArray(23, 3) = 6
        inputArray(23, 4) = 10
        inputArray(23, 5) = 39
        inputArray(23, 6) = 42
        inputArray(23, 7) = 29

        inputArray(24, 1) = 9
        inputArray(24, 2) = 10
        inputArray(24, 3) = 13
        inputArray(24, 4) = 30
        inputArray(24, 5) = 31
        inputArray(24, 6) = 40
        inputArray(24, 7) = 25

        inputArray(25, 1) = 2
        inputArray(25, 2) = 5
        inputArray(25, 3) = 30
        inputArray(25, 4) = 34
        inputArray(25, 5) = 36
        inputArray(25, 6) = 38
        ' The bonus 39 also appears in rows 6, 16, 40 and 72. Bonus values repeat across rows, as
        ' do the values in every other column, so no cell value identifies a draw; only the row
        ' number does.
        inputArray(25, 7) = 39

        inputArray(26, 1) = 4
        inputArray(26, 2) = 13
        inputArray(26, 3) = 14
        inputArray(26, 4) = 21
        inputArray(26, 5) = 25
        inputArray(26, 6) = 33
        inputArray(26, 7) = 10

        inputArray(27, 1) = 11
        inputArray(27, 2) = 15
        inputArray(27, 3) = 17
        inputArray(27, 4) = 19
        inputArray(27, 5) = 29
        inputArray(27, 6) = 30
        inputArray(27, 7) = 13

        ' Columns 2 to 4 hold 11, 12 and 13. Counting adjacent differences of 1 gives two here (11
        ' with 12, and 12 with 13), while counting runs gives one run of three, so the two
        ' measures disagree on this row.
        inputArray(28, 1) = 2
        inputArray(28, 2) = 11
        inputArray(28, 3) = 12
        inputArray(28, 4) = 13
        inputArray(28, 5) = 19
        inputArray(28, 6) = 40
        inputArray(28, 7) = 17

        inputArray(29, 1) = 10
        inputArray(29, 2) = 15
        inputArray(29, 3) = 17
        inputArray(29, 4) = 22
        inputArray(29, 5) = 32
        inputArray(29, 6) = 37
        inputArray(29, 7) = 41

        inputArray(30, 1) = 6
        inputArray(30, 2) = 7
        inputArray(30, 3) = 16
        inputArray(30, 4) = 25
        inputArray(30, 5) = 27
        inputArray(30, 6) = 29
        ' The bonus can reach the top of the range. Here it is 42, so any per-number count must
        ' have a slot for 42 as well as 1.
        inputArray(30, 7) = 42

        ' Column 1 can be high as well. This row starts at 27, and its six main numbers sum to 27
        ' + 28 + 29 + 35 + 39 + 41 = 199. Row 69 sums to 2 + 3 + 4 + 7 + 11 + 17 = 44, so per-row
        ' sums in this table span at least 44 to 199.
        inputArray(31, 1) = 27
        inputArray(31, 2) = 28
        inputArray(31, 3) = 29
        inputArray(31, 4) = 35
        inputArray(31, 5) = 39
        inputArray(31, 6) = 41
        inputArray(31, 7) = 10

        inputArray(32, 1) = 7
        inputArray(32, 2) = 8
        inputArray(32, 3) = 11
        inputArray(32, 4) = 12
        inputArray(32, 5) = 23
        inputArray(32, 6) = 42
        inputArray(32, 7) = 20

        inputArray(33, 1) = 20
        inputArray(33, 2) = 23
        inputArray(33, 3) = 26
        inputArray(33, 4) = 28
        inputArray(33, 5) = 32
        inputArray(33, 6) = 39
        inputArray(33, 7) = 4

        inputArray(34, 1) = 3
        inputArray(34, 2) = 6
        inputArray(34, 3) = 12
        inputArray(34, 4) = 14
        inputArray(34, 5) = 23
        inputArray(34, 6) = 34
        inputArray(34, 7) = 26

        inputArray(35, 1) = 14
        inputArray(35, 2) = 24
        inputArray(35, 3) = 29
        inputArray(35, 4) = 32
        inputArray(35, 5) = 39
        inputArray(35, 6) = 41
        inputArray(35, 7) = 1

        inputArray(36, 1) = 7
        inputArray(36, 2) = 20
        inputArray(36, 3) = 21
        inputArray(36, 4) = 31
        inputArray(36, 5) = 39
        inputArray(36, 6) = 40
        inputArray(36, 7) = 32

        inputArray(37, 1) = 5
        inputArray(37, 2) = 11
        inputArray(37, 3) = 20
        inputArray(37, 4) = 32
        inputArray(37, 5) = 34
        inputArray(37, 6) = 39
        inputArray(37, 7) = 31

        inputArray(38, 1) = 2
        inputArray(38, 2) = 3
        inputArray(38, 3) = 7
        inputArray(38, 4) = 16
        inputArray(38, 5) = 38
        inputArray(38, 6) = 39
        inputArray(38, 7) = 31

        inputArray(39, 1) = 1
        inputArray(39, 2) = 5
        inputArray(39, 3) = 11
        inputArray(39, 4) = 17
        inputArray(39, 5) = 22
        inputArray(39, 6) = 31
        inputArray(39, 7) = 12

        ' Two consecutive pairs sit at opposite ends of this row: 1 and 2 in columns 1 and 2, and
        ' 40 and 41 in columns 5 and 6, with a gap of 27 from 2 up to 29 between them.
        inputArray(40, 1) = 1
        inputArray(40, 2) = 2
        inputArray(40, 3) = 29
        inputArray(40, 4) = 35
        inputArray(40, 5) = 40
        inputArray(40, 6) = 41
        inputArray(40, 7) = 39

        inputArray(41, 1) = 2
        inputArray(41, 2) = 12
        inputArray(41, 3) = 25
        inputArray(41, 4) = 31
        inputArray(41, 5) = 33
        inputArray(41, 6) = 35
        inputArray(41, 7) = 7

        inputArray(42, 1) = 1
        inputArray(42, 2) = 4
        inputArray(42, 3) = 8
        inputArray(42, 4) = 9
        inputArray(42, 5) = 27
        inputArray(42, 6) = 33
        inputArray(42, 7) = 41

        inputArray(43, 1) = 2
        inputArray(43, 2) = 6
        inputArray(43, 3) = 18
        inputArray(43, 4) = 26
        inputArray(43, 5) = 31
        inputArray(43, 6) = 34
        inputArray(43, 7) = 29

        inputArray(44, 1) = 9
        inputArray(44, 2) = 20
        inputArray(44, 3) = 27
        inputArray(44, 4) = 31
        inputArray(44, 5) = 37
        inputArray(44, 6) = 39
        inputArray(44, 7) = 33

        inputArray(45, 1) = 2
        inputArray(45, 2) = 5
        inputArray(45, 3) = 13
        inputArray(45, 4) = 15
        inputArray(45, 5) = 17
        inputArray(45, 6) = 19
        inputArray(45, 7) = 31

        inputArray(46, 1) = 15
        inputArray(46, 2) = 26
        inputArray(46, 3) = 27
        inputArray(46, 4) = 28
        inputArray(46, 5) = 37
        inputArray(46, 6) = 39
        inputArray(46, 7) = 7

        inputArray(47, 1) = 11
        inputArray(47, 2) = 12
        inputArray(47, 3) = 15
        inputArray(47, 4) = 25
        inputArray(47, 5) = 30
        inputArray(47, 6) = 32
        inputArray(47, 7) = 3

        inputArray(48, 1) = 4
        inputArray(48, 2) = 7
        inputArray(48, 3) = 25
        inputArray(48, 4) = 28
        inputArray(48, 5) = 40
        inputArray(48, 6) = 42
        inputArray(48, 7) = 29

        inputArray(49, 1) = 8
        inputArray(49, 2) = 26
        inputArray(49, 3) = 33
        inputArray(49, 4) = 35
        inputArray(49, 5) = 40
        inputArray(49, 6) = 41
        inputArray(49, 7) = 22

        ' Columns 3 to 6 hold the run 24, 25, 26, 27, which gives three adjacent differences of 1
        ' in a row and reaches the last main column.
        inputArray(50, 1) = 4
        inputArray(50, 2) = 15
        inputArray(50, 3) = 24
        inputArray(50, 4) = 25
        inputArray(50, 5) = 26
        inputArray(50, 6) = 27
        inputArray(50, 7) = 40

        inputArray(51, 1) = 4
        inputArray(51, 2) = 11
        inputArray(51, 3) = 12
        inputArray(51, 4) = 22
        inputArray(51, 5) = 24
        inputArray(51, 6) = 29
        inputArray(51, 7) = 34

        inputArray(52, 1) = 13
        inputArray(52, 2) = 16
        inputArray(52, 3) = 17
        inputArray(52, 4) = 18
        inputArray(52, 5) = 28
        inputArray(52, 6) = 30
        inputArray(52, 7) = 19

        inputArray(53, 1) = 3
        inputArray(53, 2) = 4
        inputArray(53, 3) = 8
        inputArray(53, 4) = 10
        inputArray(53, 5) = 16
        inputArray(53, 6) = 28
        inputArray(53, 7) = 17

        inputArray(54, 1) = 8
        inputArray(54, 2) = 10
        inputArray(54, 3) = 14
        inputArray(54, 4) = 20
        inputArray(54, 5) = 29
        inputArray(54, 6) = 40
        inputArray(54, 7) = 12

        ' Here the run 22, 23, 24, 25 fills columns 1 to 4, so a run can begin in the first
        ' column. A scan that compares each column with the one before it, starting at column 2,
        ' still covers it.
        inputArray(55, 1) = 22
        inputArray(55, 2) = 23
        inputArray(55, 3) = 24
        inputArray(55, 4) = 25
        inputArray(55, 5) = 28
        inputArray(55, 6) = 40
        inputArray(55, 7) = 15

        inputArray(56, 1) = 10
        inputArray(56, 2) = 20
        inputArray(56, 3) = 26
        inputArray(56, 4) = 31
        inputArray(56, 5) = 32
        inputArray(56, 6) = 39
        inputArray(56, 7) = 35

        inputArray(57, 1) = 10
        inputArray(57, 2) = 11
        inputArray(57, 3) = 19
        inputArray(57, 4) = 25
        inputArray(57, 5) = 32
        inputArray(57, 6) = 36
        inputArray(57, 7) = 17

        inputArray(58, 1) = 8
        inputArray(58, 2) = 9
        inputArray(58, 3) = 17
        inputArray(58, 4) = 25
        inputArray(58, 5) = 36
        inputArray(58, 6) = 42
        inputArray(58, 7) = 30

        inputArray(59, 1) = 4
        inputArray(59, 2) = 7
        inputArray(59, 3) = 10
        inputArray(59, 4) = 21
        inputArray(59, 5) = 26
        inputArray(59, 6) = 27
        inputArray(59, 7) = 23

        inputArray(60, 1) = 6
        inputArray(60, 2) = 8
        inputArray(60, 3) = 17
        inputArray(60, 4) = 18
        inputArray(60, 5) = 21
        inputArray(60, 6) = 23
        inputArray(60, 7) = 20

        inputArray(61, 1) = 8
        inputArray(61, 2) = 16
        inputArray(61, 3) = 21
        inputArray(61, 4) = 26
        inputArray(61, 5) = 29
        inputArray(61, 6) = 36
        inputArray(61, 7) = 10

        inputArray(62, 1) = 3
        inputArray(62, 2) = 13
        inputArray(62, 3) = 15
        inputArray(62, 4) = 26
        inputArray(62, 5) = 33
        inputArray(62, 6) = 36
        inputArray(62, 7) = 32

        inputArray(63, 1) = 2
        inputArray(63, 2) = 6
        inputArray(63, 3) = 22
        inputArray(63, 4) = 24
        inputArray(63, 5) = 32
        inputArray(63, 6) = 37
        inputArray(63, 7) = 8

        inputArray(64, 1) = 7
        inputArray(64, 2) = 10
        inputArray(64, 3) = 28
        inputArray(64, 4) = 30
        inputArray(64, 5) = 31
        inputArray(64, 6) = 32
        inputArray(64, 7) = 19

        inputArray(65, 1) = 1
        inputArray(65, 2) = 4
        inputArray(65, 3) = 11
        inputArray(65, 4) = 28
        inputArray(65, 5) = 36
        inputArray(65, 6) = 41
        inputArray(65, 7) = 27

        inputArray(66, 1) = 8
        inputArray(66, 2) = 15
        inputArray(66, 3) = 29
        inputArray(66, 4) = 30
        inputArray(66, 5) = 34
        inputArray(66, 6) = 39
        inputArray(66, 7) = 37

        inputArray(67, 1) = 10
        inputArray(67, 2) = 17
        inputArray(67, 3) = 25
        inputArray(67, 4) = 33
        inputArray(67, 5) = 35
        inputArray(67, 6) = 37
        inputArray(67, 7) = 5

        inputArray(68, 1) = 3
        inputArray(68, 2) = 5
        inputArray(68, 3) = 16
        inputArray(68, 4) = 26
        inputArray(68, 5) = 28
        inputArray(68, 6) = 40
        inputArray(68, 7) = 35

        inputArray(69, 1) = 2
        inputArray(69, 2) = 3
        ' Columns 1 to 3 hold the run 2, 3, 4. All six main numbers are at or below 17, so the row
        ' lies entirely in the lower part of the 1 to 42 range.
        inputArray(69, 3) = 4
        inputArray(69, 4) = 7
        inputArray(69, 5) = 11
        inputArray(69, 6) = 17
        ' The bonus can also be larger than every main number in its row. Here it is 28 while the
        ' mains stop at 17, so position 7 says nothing about the row's maximum.
        inputArray(69, 7) = 28

        inputArray(70, 1) = 7
        inputArray(70, 2) = 9
        inputArray(70, 3) = 33
        inputArray(70, 4) = 35
        inputArray(70, 5) = 39
        inputArray(70, 6) = 41
        inputArray(70, 7) = 26

        inputArray(71, 1) = 7
        inputArray(71, 2) = 17
        inputArray(71, 3) = 21
        inputArray(71, 4) = 32
        inputArray(71, 5) = 33
        inputArray(71, 6) = 39
        inputArray(71, 7) = 9

        inputArray(72, 1) = 5
        inputArray(72, 2) = 17
        inputArray(72, 3) = 23
        inputArray(72, 4) = 25
        inputArray(72, 5) = 26
        inputArray(72, 6) = 38
        inputArray(72, 7) = 39

        inputArray(73, 1) = 12
        inputArray(73, 2) = 26
        inputArray(73, 3) = 29
        inputArray(73, 4) = 38
        inputArray(73, 5) = 39
        inputArray(73, 6) = 42
        inputArray(73, 7) = 31

        inputArray(74, 1) = 7
        inputArray(74, 2) = 11
        inputArray(74, 3) = 23
        inputArray(74, 4) = 26
        inputArray(74, 5) = 30
        inputArray(74, 6) = 42
        inputArray(74, 7) = 6

        ' Columns 3 to 5 hold the run 20, 21, 22, and the bonus 36 is above column 6's 34. The
        ' row's overall maximum therefore sits in column 7, not column 6.
        inputArray(75, 1) = 4
        inputArray(75, 2) = 14
        inputArray(75, 3) = 20
        inputArray(75, 4) = 21
        inputArray(75, 5) = 22
        inputArray(75, 6) = 34
        inputArray(75, 7) = 36

        inputArray(76, 1) = 3
        inputArray(76, 2) = 17
        inputArray(76, 3) = 30
        inputArray(76, 4) = 32
        inputArray(76, 5) = 37
        inputArray(76, 6) = 40
        inputArray(76, 7) = 9

        inputArray(77, 1) = 1
        inputArray(77, 2) = 12
        inputArray(77, 3) = 16
        inputArray(77, 4) = 21
        inputArray(77, 5) = 27
        inputArray(77, 6) = 35
        inputArray(77, 7) = 9

        inputArray(78, 1) = 11
        inputArray(78, 2) = 15
        inputArray(78, 3) = 21
        inputArray(78, 4) = 25
        inputArray(78, 5) = 27
        inputArray(78, 6) = 35
        inputArray(78, 7) = 29

        inputArray(79, 1) = 4
        inputArray(79, 2) = 11
        inputArray(79, 3) = 14
        inputArray(79, 4) = 15
        inputArray(79, 5) = 16
        inputArray(79, 6) = 37
        inputArray(79, 7) = 2

        inputArray(80, 1) = 1
        inputArray(80, 2) = 11
        inputArray(80, 3) = 16
        inputArray(80, 4) = 27
        inputArray(80, 5) = 31
        inputArray(80, 6) = 37
        inputArray(80, 7) = 8

        inputArray(81, 1) = 15
        inputArray(81, 2) = 20
        inputArray(81, 3) = 28
        inputArray(81, 4) = 30
        inputArray(81, 5) = 34
        inputArray(81, 6) = 41
        inputArray(81, 7) = 7

        inputArray(82, 1) = 4
        inputArray(82, 2) = 23
        inputArray(82, 3) = 25
        inputArray(82, 4) = 33
        inputArray(82, 5) = 34
        inputArray(82, 6) = 39
        inputArray(82, 7) = 38

        inputArray(83, 1) = 3
        inputArray(83, 2) = 15
        inputArray(83, 3) = 19
        inputArray(83, 4) = 27
        inputArray(83, 5) = 29
        inputArray(83, 6) = 34
        inputArray(83, 7) = 5

        inputArray(84, 1) = 1
        inputArray(84, 2) = 3
        inputArray(84, 3) = 20
        inputArray(84, 4) = 25
        inputArray(84, 5) = 33
        inputArray(84, 6) = 40
        inputArray(84, 7) = 24

        inputArray(85, 1) = 4
        inputArray(85, 2) = 6
        inputArray(85, 3) = 27
        inputArray(85, 4) = 28
        inputArray(85, 5) = 34
        inputArray(85, 6) = 36
        inputArray(85, 7) = 25

        inputArray(86, 1) = 11
        inputArray(86, 2) = 21
        inputArray(86, 3) = 25
        inputArray(86, 4) = 28
        inputArray(86, 5) = 31
        inputArray(86, 6) = 40
        inputArray(86, 7) = 4

        inputArray(87, 1) = 1
        inputArray(87, 2) = 4
        inputArray(87, 3) = 19
        inputArray(87, 4) = 22
        inputArray(87, 5) = 26
        inputArray(87, 6) = 35
        inputArray(87, 7) = 9

        ' Rows 87 and 88 both begin with 1, and this row's bonus 35 equals row 87's column 6.
        ' Comparisons between rows have to keep main numbers and bonus apart if they are to be
        ' counted separately.
        inputArray(88, 1) = 1
        inputArray(88, 2) = 2
        inputArray(88, 3) = 7
        inputArray(88, 4) = 27
        inputArray(88, 5) = 33
        inputArray(88, 6) = 36
        inputArray(88, 7) = 35

        inputArray(89, 1) = 19
        inputArray(89, 2) = 22
        inputArray(89, 3) = 27
        inputArray(89, 4) = 35
        inputArray(89, 5) = 37
        inputArray(89, 6) = 41
        inputArray(89, 7) = 28

        inputArray(90, 1) = 6
        inputArray(90, 2) = 21
        inputArray(90, 3) = 22
        inputArray(90, 4) = 28
        inputArray(90, 5) = 30
        inputArray(90, 6) = 31
        inputArray(90, 7) = 36

        inputArray(91, 1) = 2
        inputArray(91, 2) = 10
        inputArray(91, 3) = 19
        inputArray(91, 4) = 21
        inputArray(91, 5) = 37
        inputArray(91, 6) = 40
        inputArray(91, 7) = 3

        ' The spread here is 23 − 10 = 13, compared with 41 in row 1. The six main numbers are
        ' packed into a short band, and the spread alone does not show where in 1 to 42 that band
        ' lies.
        inputArray(92, 1) = 10
        inputArray(92, 2) = 12
        inputArray(92, 3) = 15
        inputArray(92, 4) = 16
        inputArray(92, 5) = 18
        inputArray(92, 6) = 23
        inputArray(92, 7) = 3

        inputArray(93, 1) = 6
        inputArray(93, 2) = 15
        inputArray(93, 3) = 17
        inputArray(93, 4) = 21
        inputArray(93, 5) = 31
        inputArray(93, 6) = 42
        inputArray(93, 7) = 29

        inputArray(94, 1) = 9
        inputArray(94, 2) = 11
        inputArray(94, 3) = 21
        inputArray(94, 4) = 26
        inputArray(94, 5) = 30
        inputArray(94, 6) = 33
        inputArray(94, 7) = 27

        inputArray(95, 1) = 3
        inputArray(95, 2) = 4
        inputArray(95, 3) = 13
        inputArray(95, 4) = 24
        inputArray(95, 5) = 32
        inputArray(95, 6) = 35
        inputArray(95, 7) = 1

        inputArray(96, 1) = 3
        inputArray(96, 2) = 6
        inputArray(96, 3) = 14
        inputArray(96, 4) = 19
        inputArray(96, 5) = 20
        inputArray(96, 6) = 22
        ' This bonus of 13 equals a main number of row 95, in that row's column 3. A bonus may
        ' match a main number of a neighbouring row, so a check across rows has to decide whether
        ' column 7 takes part.
        inputArray(96, 7) = 13

        inputArray(97, 1) = 4
        inputArray(97, 2) = 6
        inputArray(97, 3) = 28
        inputArray(97, 4) = 29
        inputArray(97, 5) = 31
        inputArray(97, 6) = 38
        inputArray(97, 7) = 41

        inputArray(98, 1) = 5
        inputArray(98, 2) = 9
        inputArray(98, 3) = 14
        inputArray(98, 4) = 30
        inputArray(98, 5) = 37
        inputArray(98, 6) = 39
        inputArray(98, 7) = 15

        ' Row 99 is the last one written. In total, 99 draws × 7 positions = 693 cells are set: 99
        ' × 6 = 594 main numbers plus 99 bonus numbers. If the 594 main picks were spread evenly,
        ' each of the 42 numbers would appear 594 / 42 ≈ 14.1 times. That gives a baseline for
        ' frequency counts over columns 1 to 6.
        inputArray(99, 1) = 4
        ' This row shares 4 and 6, in columns 1 and 2, with row 97, two rows back, but shares
        ' nothing with row 98. A repeat check that looks only one row back finds no repeats here.
        inputArray(99, 2) = 6
        inputArray(99, 3) = 18
        inputArray(99, 4) = 19
        inputArray(99, 5) = 20
        ' Columns 3 to 5 hold the run 18, 19, 20, and column 6 then jumps to 41. That is a gap of
        ' 21 right after a run of three in the same row.
        inputArray(99, 6) = 41
        ' The method ends with no trailing loop or validation. Whatever rows 1 to 99 contain after
        ' this point is exactly what the statements above wrote.
        inputArray(99, 7) = 25

    End Sub

End Class
