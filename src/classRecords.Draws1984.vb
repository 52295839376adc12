Partial Public Class classRecords

    ''' <summary>
    ''' The array must be two-dimensional, with upper bounds of at least 103 in the first dimension
    ''' and 7 in the second. A different rank or smaller bounds throws at the first cell that does
    ''' not fit. Rows written before that point stay written, because nothing is rolled back.
    ''' </summary>
    Sub loadpass1984(ByRef inputArray As Array)

        ' Within each row, columns 1 to 6 hold the six main numbers in strictly ascending order,
        ' so no main number repeats within a row. Column 7 holds the bonus number, which is not
        ' sorted with them. Row 1 reads as main numbers 5, 6, 12, 21, 28, 33 with bonus 10, and
        ' those six main numbers sum to 105.
        inputArray(1, 1) = 5
        ' Each index here starts at 1, so row 0 and column 0 are never written. In a zero-based
        ' array they keep whatever they held before, and readers must start at 1. The method
        ' assigns elements but never reassigns the parameter itself. So the caller sees the new
        ' values whether the array is passed ByRef or ByVal, because an Array is a reference type.
        inputArray(1, 2) = 6
        inputArray(1, 3) = 12
        inputArray(1, 4) = 21
        inputArray(1, 5) = 28
        inputArray(1, 6) = 33
        inputArray(1, 7) = 10

        ' Row 2 sums to 11 + 16 + 23 + 26 + 37 + 39 = 152, far above row 1's 105. Its bonus of 28
        ' falls between the fourth and fifth main numbers, yet it still sits in column 7 rather
        ' than in sorted position.
        inputArray(2, 1) = 11
        inputArray(2, 2) = 16
        inputArray(2, 3) = 23
        inputArray(2, 4) = 26
        inputArray(2, 5) = 37
        inputArray(2, 6) = 39
        inputArray(2, 7) = 28

        ' Row 3 holds the run 8, 9, 10. Because columns 1 to 6 are sorted, code can find a run by
        ' comparing each column only with the next. Here 9 − 8 = 1 and 10 − 9 = 1 give a run of
        ' three, and 14 − 10 = 4 ends it.
        inputArray(3, 1) = 8
        inputArray(3, 2) = 9
        inputArray(3, 3) = 10
        inputArray(3, 4) = 14
        inputArray(3, 5) = 30
        inputArray(3, 6) = 37
        inputArray(3, 7) = 21

        ' Row 4 climbs by exactly ten through 6, 16, 26, 36 before 37 and 40. Its main numbers sum
        ' to 161, and its bonus of 8 is smaller than every main number except 6.
        inputArray(4, 1) = 6
        inputArray(4, 2) = 16
        inputArray(4, 3) = 26
        inputArray(4, 4) = 36
        inputArray(4, 5) = 37
        inputArray(4, 6) = 40
        inputArray(4, 7) = 8

        inputArray(5, 1) = 2
        inputArray(5, 2) = 9
        inputArray(5, 3) = 27
        inputArray(5, 4) = 28
        inputArray(5, 5) = 30
        inputArray(5, 6) = 34
        ' The bonus of 38 is larger than all six main numbers, whose largest is 34 in column 6.
        ' Code that takes the row maximum must stop at column 6, because treating column 7 as part
        ' of the sorted run would report 38.
        inputArray(5, 7) = 38

        ' Row 6 sums to 2 + 9 + 12 + 16 + 25 + 27 = 91. Its bonus of 14 lies between 12 and 16, so
        ' code that merges the bonus with the main numbers needs its own sort step.
        inputArray(6, 1) = 2
        inputArray(6, 2) = 9
        inputArray(6, 3) = 12
        inputArray(6, 4) = 16
        inputArray(6, 5) = 25
        inputArray(6, 6) = 27
        inputArray(6, 7) = 14

        inputArray(7, 1) = 2
        inputArray(7, 2) = 5
        inputArray(7, 3) = 10
        inputArray(7, 4) = 12
        inputArray(7, 5) = 17
        inputArray(7, 6) = 29
        inputArray(7, 7) = 20

        inputArray(8, 1) = 12
        inputArray(8, 2) = 13
        inputArray(8, 3) = 18
        inputArray(8, 4) = 24
        inputArray(8, 5) = 30
        inputArray(8, 6) = 35
        inputArray(8, 7) = 37

        inputArray(9, 1) = 8
        inputArray(9, 2) = 9
        inputArray(9, 3) = 17
        inputArray(9, 4) = 27
        inputArray(9, 5) = 30
        inputArray(9, 6) = 35
        inputArray(9, 7) = 12

        ' Row 10 keeps all six main numbers at 20 or below. They sum to 5 + 8 + 9 + 14 + 16 + 20 =
        ' 72, while its bonus of 36 is far above every one of them.
        inputArray(10, 1) = 5
        inputArray(10, 2) = 8
        inputArray(10, 3) = 9
        inputArray(10, 4) = 14
        inputArray(10, 5) = 16
        inputArray(10, 6) = 20
        inputArray(10, 7) = 36

        ' Row 11 contains both 1 and 40. Across all rows written here, no value is below 1 or
        ' above 40. This row's spread, column 6 minus column 1, is therefore 40 − 1 = 39, the most
        ' any row can reach.
        inputArray(11, 1) = 1
        inputArray(11, 2) = 5
        inputArray(11, 3) = 20
        inputArray(11, 4) = 28
        inputArray(11, 5) = 37
        inputArray(11, 6) = 40
        inputArray(11, 7) = 36

        inputArray(12, 1) = 4
        inputArray(12, 2) = 9
        inputArray(12, 3) = 10
        inputArray(12, 4) = 14
        inputArray(12, 5) = 27
        inputArray(12, 6) = 30
        inputArray(12, 7) = 15

        inputArray(13, 1) = 9
        inputArray(13, 2) = 19
        inputArray(13, 3) = 20
        inputArray(13, 4) = 27
        inputArray(13, 5) = 28
        inputArray(13, 6) = 38
        inputArray(13, 7) = 21

        inputArray(14, 1) = 6
        inputArray(14, 2) = 7
        inputArray(14, 3) = 9
        inputArray(14, 4) = 20
        inputArray(14, 5) = 25
        inputArray(14, 6) = 26
        inputArray(14, 7) = 10

        inputArray(15, 1) = 8
        inputArray(15, 2) = 16
        inputArray(15, 3) = 18
        inputArray(15, 4) = 23
        inputArray(15, 5) = 30
        inputArray(15, 6) = 37
        inputArray(15, 7) = 31

        inputArray(16, 1) = 2
        inputArray(16, 2) = 7
        inputArray(16, 3) = 13
        inputArray(16, 4) = 22
        inputArray(16, 5) = 31
        inputArray(16, 6) = 39
        ' This bonus of 1 is below every main number in row 16, whose smallest is 2. Along with
        ' the bonus of 38 in row 5, it shows that column 7 can land anywhere relative to columns 1
        ' to 6.
        inputArray(16, 7) = 1

        inputArray(17, 1) = 10
        inputArray(17, 2) = 21
        inputArray(17, 3) = 23
        inputArray(17, 4) = 26
        inputArray(17, 5) = 28
        inputArray(17, 6) = 35
        inputArray(17, 7) = 3

        inputArray(18, 1) = 1
        inputArray(18, 2) = 2
        inputArray(18, 3) = 14
        inputArray(18, 4) = 17
        inputArray(18, 5) = 19
        inputArray(18, 6) = 23
        inputArray(18, 7) = 24

        inputArray(19, 1) = 2
        inputArray(19, 2) = 5
        inputArray(19, 3) = 12
        inputArray(19, 4) = 13
        inputArray(19, 5) = 27
        inputArray(19, 6) = 28
        inputArray(19, 7) = 10

        inputArray(20, 1) = 8
        inputArray(20, 2) = 18
        inputArray(20, 3) = 23
        inputArray(20, 4) = 27
        inputArray(20, 5) = 34
        inputArray(20, 6) = 40
        inputArray(20, 7) = 31

        inputArray(21, 1) = 1
        inputArray(21, 2) = 6
        inputArray(21, 3) = 17
        inputArray(21, 4) = 34
        inputArray(21, 5) = 37
        inputArray(21, 6) = 38
        inputArray(21, 7) = 19

        inputArray(22, 1) = 3
        inputArray(22, 2) = 5
        inputArray(22, 3) = 8
        inputArray(22, 4) = 10
        inputArray(22, 5) = 14
        inputArray(22, 6) = 31
        inputArray(22, 7) = 24

        inputArray(23, 1) = 4
        inputArray(23, 2) = 5
        inputArray(23, 3) = 8
        inputArray(23, 4) = 17
        inputArray(23, 5) = 24
        inputArray(23, 6) = 27
        inputArray(23, 7) = 35

        ' Rows are independent, so the same numbers may recur across rows. Row 24 begins 1, 6, 17,
        ' just like row 21. A merge-walk over the two sorted rows finds their shared main numbers:
        ' 1, 6, 17 and then 34, four in all.
        inputArray(24, 1) = 1
        inputArray(24, 2) = 6
        inputArray(24, 3) = 17
        inputArray(24, 4) = 19
        inputArray(24, 5) = 30
        inputArray(24, 6) = 34
        inputArray(24, 7) = 21

        inputArray(25, 1) = 5
        inputArray(25, 2) = 8
        inputArray(25, 3) = 10
        inputArray(25, 4) = 28
        inputArray(25, 5) = 30
        inputArray(25, 6) = 33
        inputArray(25, 7) = 32

        inputArray(26, 1) = 13
        inputArray(26, 2) = 17
        inputArray(26, 3) = 25
        inputArray(26, 4) = 26
        inputArray(26, 5) = 28
        inputArray(26, 6) = 31
        inputArray(26, 7) = 23

        inputArray(27, 1) = 7
        inputArray(27, 2) = 13
        inputArray(27, 3) = 14
        inputArray(27, 4) = 20
        inputArray(27, 5) = 22
        inputArray(27, 6) = 25
        inputArray(27, 7) = 35

        inputArray(28, 1) = 3
        inputArray(28, 2) = 13
        inputArray(28, 3) = 21
        inputArray(28, 4) = 34
        inputArray(28, 5) = 36
        inputArray(28, 6) = 37
        inputArray(28, 7) = 6

        inputArray(29, 1) = 10
        inputArray(29, 2) = 13
        inputArray(29, 3) = 27
        inputArray(29, 4) = 31
        inputArray(29, 5) = 37
        inputArray(29, 6) = 38
        inputArray(29, 7) = 12

        inputArray(30, 1) = 3
        inputArray(30, 2) = 5
        inputArray(30, 3) = 8
        inputArray(30, 4) = 15
        inputArray(30, 5) = 20
        inputArray(30, 6) = 40
        inputArray(30, 7) = 7

        inputArray(31, 1) = 13
        inputArray(31, 2) = 15
        inputArray(31, 3) = 16
        inputArray(31, 4) = 22
        inputArray(31, 5) = 30
        inputArray(31, 6) = 35
        inputArray(31, 7) = 27

        inputArray(32, 1) = 5
        inputArray(32, 2) = 12
        inputArray(32, 3) = 20
        inputArray(32, 4) = 28
        inputArray(32, 5) = 37
        inputArray(32, 6) = 38
        inputArray(32, 7) = 34

        inputArray(33, 1) = 3
        inputArray(33, 2) = 6
        inputArray(33, 3) = 7
        inputArray(33, 4) = 15
        inputArray(33, 5) = 35
        inputArray(33, 6) = 39
        inputArray(33, 7) = 12

        ' Row 34 jumps from 3 in column 1 to 24 in column 2, a gap of 21. Its spread is 40 − 3 =
        ' 37. A gap measure that subtracts adjacent columns depends on the ascending order that
        ' columns 1 to 6 keep.
        inputArray(34, 1) = 3
        inputArray(34, 2) = 24
        inputArray(34, 3) = 29
        inputArray(34, 4) = 33
        inputArray(34, 5) = 36
        inputArray(34, 6) = 40
        inputArray(34, 7) = 15

        inputArray(35, 1) = 10
        inputArray(35, 2) = 11
        inputArray(35, 3) = 20
        inputArray(35, 4) = 29
        inputArray(35, 5) = 30
        inputArray(35, 6) = 34
        inputArray(35, 7) = 9

        inputArray(36, 1) = 9
        inputArray(36, 2) = 11
        inputArray(36, 3) = 14
        inputArray(36, 4) = 15
        inputArray(36, 5) = 22
        inputArray(36, 6) = 36
        inputArray(36, 7) = 35

        inputArray(37, 1) = 1
        inputArray(37, 2) = 7
        inputArray(37, 3) = 14
        inputArray(37, 4) = 20
        inputArray(37, 5) = 24
        inputArray(37, 6) = 30
        inputArray(37, 7) = 39

        inputArray(38, 1) = 7
        inputArray(38, 2) = 16
        inputArray(38, 3) = 20
        inputArray(38, 4) = 28
        inputArray(38, 5) = 34
        inputArray(38, 6) = 36
        inputArray(38, 7) = 8

        inputArray(39, 1) = 5
        inputArray(39, 2) = 8
        inputArray(39, 3) = 15
        inputArray(39, 4) = 19
        inputArray(39, 5) = 24
        inputArray(39, 6) = 30
        inputArray(39, 7) = 20

        inputArray(40, 1) = 1
        inputArray(40, 2) = 3
        inputArray(40, 3) = 6
        inputArray(40, 4) = 9
        inputArray(40, 5) = 21
        inputArray(40, 6) = 31
        inputArray(40, 7) = 39

        inputArray(41, 1) = 1
        inputArray(41, 2) = 4
        inputArray(41, 3) = 12
        inputArray(41, 4) = 21
        inputArray(41, 5) = 35
        inputArray(41, 6) = 40
        inputArray(41, 7) = 19

        inputArray(42, 1) = 9
        inputArray(42, 2) = 14
        inputArray(42, 3) = 23
        inputArray(42, 4) = 27
        inputArray(42, 5) = 34
        inputArray(42, 6) = 36
        inputArray(42, 7) = 3

        ' Row 43 opens with the run 1, 2, 3 at the bottom of the range. Run detection must
        ' therefore also work from column 1, with no earlier column to compare against.
        inputArray(43, 1) = 1
        inputArray(43, 2) = 2
        inputArray(43, 3) = 3
        inputArray(43, 4) = 17
        inputArray(43, 5) = 35
        inputArray(43, 6) = 38
        inputArray(43, 7) = 9

        inputArray(44, 1) = 12
        inputArray(44, 2) = 14
        inputArray(44, 3) = 23
        inputArray(44, 4) = 26
        inputArray(44, 5) = 32
        inputArray(44, 6) = 38
        inputArray(44, 7) = 34

        inputArray(45, 1) = 9
        inputArray(45, 2) = 14
        inputArray(45, 3) = 21
        inputArray(45, 4) = 23
        inputArray(45, 5) = 24
        inputArray(45, 6) = 29
        inputArray(45, 7) = 15

        inputArray(46, 1) = 7
        inputArray(46, 2) = 9
        inputArray(46, 3) = 19
        inputArray(46, 4) = 20
        inputArray(46, 5) = 24
        inputArray(46, 6) = 37
        inputArray(46, 7) = 38

        ' Row 47's bonus of 12 falls between its third and fourth main numbers, 9 and 13. Its main
        ' numbers also hold the pair 13, 14, so a consecutive-pair count for this row is one.
        inputArray(47, 1) = 5
        inputArray(47, 2) = 7
        inputArray(47, 3) = 9
        inputArray(47, 4) = 13
        inputArray(47, 5) = 14
        inputArray(47, 6) = 26
        inputArray(47, 7) = 12

        inputArray(48, 1) = 1
        inputArray(48, 2) = 6
        inputArray(48, 3) = 7
        inputArray(48, 4) = 15
        inputArray(48, 5) = 16
        inputArray(48, 6) = 20
        inputArray(48, 7) = 36

        ' Row 49's smallest main number is 17, so all six lie between 17 and 35. They sum to 17 +
        ' 19 + 22 + 26 + 28 + 35 = 147, and the bonus of 4 is lower than every one of them.
        inputArray(49, 1) = 17
        inputArray(49, 2) = 19
        inputArray(49, 3) = 22
        inputArray(49, 4) = 26
        inputArray(49, 5) = 28
        inputArray(49, 6) = 35
        inputArray(49, 7) = 4

        inputArray(50, 1) = 4
        inputArray(50, 2) = 21
        inputArray(50, 3) = 26
        inputArray(50, 4) = 29
        inputArray(50, 5) = 31
        inputArray(50, 6) = 37
        inputArray(50, 7) = 1

        inputArray(51, 1) = 2
        inputArray(51, 2) = 21
        inputArray(51, 3) = 24
        inputArray(51, 4) = 26
        inputArray(51, 5) = 29
        inputArray(51, 6) = 33
        inputArray(51, 7) = 28

        inputArray(52, 1) = 6
        inputArray(52, 2) = 14
        inputArray(52, 3) = 23
        inputArray(52, 4) = 25
        inputArray(52, 5) = 29
        inputArray(52, 6) = 37
        inputArray(52, 7) = 17

        inputArray(53, 1) = 13
        inputArray(53, 2) = 20
        inputArray(53, 3) = 23
        inputArray(53, 4) = 33
        inputArray(53, 5) = 34
        inputArray(53, 6) = 35
        inputArray(53, 7) = 38

        inputArray(54, 1) = 1
        inputArray(54, 2) = 6
        inputArray(54, 3) = 23
        inputArray(54, 4) = 26
        inputArray(54, 5) = 29
        inputArray(54, 6) = 40
        inputArray(54, 7) = 35

        inputArray(55, 1) = 2
        inputArray(55, 2) = 3
        inputArray(55, 3) = 15
        inputArray(55, 4) = 23
        inputArray(55, 5) = 28
        inputArray(55, 6) = 29
        inputArray(55, 7) = 34

        inputArray(56, 1) = 3
        inputArray(56, 2) = 6
        inputArray(56, 3) = 15
        inputArray(56, 4) = 16
        inputArray(56, 5) = 34
        inputArray(56, 6) = 37
        inputArray(56, 7) = 12

        ' Row 57 has two separate consecutive pairs, 1, 2 and 36, 37, with no run longer than two.
        ' A pair counter should report 2 for it, not a single run of four.
        inputArray(57, 1) = 1
        inputArray(57, 2) = 2
        inputArray(57, 3) = 22
        inputArray(57, 4) = 31
        inputArray(57, 5) = 36
        inputArray(57, 6) = 37
        inputArray(57, 7) = 33

        inputArray(58, 1) = 11
        inputArray(58, 2) = 20
        inputArray(58, 3) = 23
        inputArray(58, 4) = 29
        inputArray(58, 5) = 31
        inputArray(58, 6) = 34
        inputArray(58, 7) = 6

        inputArray(59, 1) = 7
        inputArray(59, 2) = 14
        inputArray(59, 3) = 17
        inputArray(59, 4) = 28
        inputArray(59, 5) = 37
        inputArray(59, 6) = 40
        inputArray(59, 7) = 21

        inputArray(60, 1) = 1
        inputArray(60, 2) = 8
        inputArray(60, 3) = 17
        inputArray(60, 4) = 20
        inputArray(60, 5) = 25
        inputArray(60, 6) = 30
        inputArray(60, 7) = 38

        inputArray(61, 1) = 10
        inputArray(61, 2) = 17
        inputArray(61, 3) = 24
        inputArray(61, 4) = 31
        inputArray(61, 5) = 33
        inputArray(61, 6) = 36
        inputArray(61, 7) = 18

        inputArray(62, 1) = 1
        inputArray(62, 2) = 7
        inputArray(62, 3) = 18
        inputArray(62, 4) = 34
        inputArray(62, 5) = 35
        inputArray(62, 6) = 38
        inputArray(62, 7) = 27

        inputArray(63, 1) = 13
        inputArray(63, 2) = 19
        inputArray(63, 3) = 23
        inputArray(63, 4) = 33
        inputArray(63, 5) = 37
        inputArray(63, 6) = 39
        inputArray(63, 7) = 30

        inputArray(64, 1) = 3
        inputArray(64, 2) = 7
        inputArray(64, 3) = 8
        inputArray(64, 4) = 14
        inputArray(64, 5) = 37
        inputArray(64, 6) = 38
        inputArray(64, 7) = 27

        inputArray(65, 1) = 4
        inputArray(65, 2) = 6
        inputArray(65, 3) = 10
        inputArray(65, 4) = 14
        inputArray(65, 5) = 26
        inputArray(65, 6) = 40
        inputArray(65, 7) = 12

        inputArray(66, 1) = 7
        inputArray(66, 2) = 12
        inputArray(66, 3) = 20
        inputArray(66, 4) = 26
        inputArray(66, 5) = 28
        inputArray(66, 6) = 32
        inputArray(66, 7) = 15

        ' Row 67 shares 10, 17, 24 and 31 with row 61, and both rows have the bonus 18. The same
        ' bonus repeating in different rows is normal data, not an entry written twice.
        inputArray(67, 1) = 10
        inputArray(67, 2) = 17
        inputArray(67, 3) = 24
        inputArray(67, 4) = 28
        inputArray(67, 5) = 31
        inputArray(67, 6) = 34
        inputArray(67, 7) = 18

        inputArray(68, 1) = 2
        inputArray(68, 2) = 7
        inputArray(68, 3) = 9
        inputArray(68, 4) = 18
        inputArray(68, 5) = 21
        inputArray(68, 6) = 22
        inputArray(68, 7) = 1

        inputArray(69, 1) = 2
        inputArray(69, 2) = 8
        inputArray(69, 3) = 12
        inputArray(69, 4) = 20
        inputArray(69, 5) = 22
        inputArray(69, 6) = 40
        inputArray(69, 7) = 3

        inputArray(70, 1) = 10
        inputArray(70, 2) = 11
        inputArray(70, 3) = 21
        inputArray(70, 4) = 24
        inputArray(70, 5) = 33
        inputArray(70, 6) = 38
        inputArray(70, 7) = 17

        inputArray(71, 1) = 11
        inputArray(71, 2) = 14
        inputArray(71, 3) = 28
        inputArray(71, 4) = 29
        inputArray(71, 5) = 36
        inputArray(71, 6) = 40
        inputArray(71, 7) = 34

        inputArray(72, 1) = 8
        inputArray(72, 2) = 15
        inputArray(72, 3) = 23
        inputArray(72, 4) = 25
        inputArray(72, 5) = 28
        inputArray(72, 6) = 38
        inputArray(72, 7) = 29

        inputArray(73, 1) = 8
        inputArray(73, 2) = 17
        inputArray(73, 3) = 24
        inputArray(73, 4) = 29
        inputArray(73, 5) = 37
        inputArray(73, 6) = 38
        inputArray(73, 7) = 35

        inputArray(74, 1) = 3
        inputArray(74, 2) = 8
        inputArray(74, 3) = 14
        inputArray(74, 4) = 35
        inputArray(74, 5) = 36
        inputArray(74, 6) = 37
        inputArray(74, 7) = 16

        ' Row 75 sums to 13 + 33 + 34 + 35 + 38 + 40 = 193. It has the run 33, 34, 35, and its
        ' spread is 40 − 13 = 27.
        inputArray(75, 1) = 13
        inputArray(75, 2) = 33
        inputArray(75, 3) = 34
        inputArray(75, 4) = 35
        inputArray(75, 5) = 38
        inputArray(75, 6) = 40
        inputArray(75, 7) = 27

        ' Row 76, like row 57, has two separate pairs, 1, 2 and 34, 35. Its sum of 149 sits in the
        ' middle of the range even though every number lies near an end.
        inputArray(76, 1) = 1
        inputArray(76, 2) = 2
        inputArray(76, 3) = 34
        inputArray(76, 4) = 35
        inputArray(76, 5) = 37
        inputArray(76, 6) = 40
        inputArray(76, 7) = 8

        inputArray(77, 1) = 7
        inputArray(77, 2) = 10
        inputArray(77, 3) = 30
        inputArray(77, 4) = 35
        inputArray(77, 5) = 36
        inputArray(77, 6) = 38
        inputArray(77, 7) = 13

        inputArray(78, 1) = 3
        inputArray(78, 2) = 14
        inputArray(78, 3) = 17
        inputArray(78, 4) = 26
        inputArray(78, 5) = 27
        inputArray(78, 6) = 31
        inputArray(78, 7) = 1

        ' Row 79 sums to 21 + 34 + 35 + 36 + 39 + 40 = 205, almost twice row 1's 105. It holds the
        ' run 34, 35, 36 and the pair 39, 40, while its bonus of 5 is below every main number.
        inputArray(79, 1) = 21
        inputArray(79, 2) = 34
        inputArray(79, 3) = 35
        inputArray(79, 4) = 36
        inputArray(79, 5) = 39
        inputArray(79, 6) = 40
        inputArray(79, 7) = 5

        inputArray(80, 1) = 7
        inputArray(80, 2) = 12
        inputArray(80, 3) = 26
        inputArray(80, 4) = 28
        inputArray(80, 5) = 36
        inputArray(80, 6) = 37
        inputArray(80, 7) = 13

        inputArray(81, 1) = 6
        inputArray(81, 2) = 12
        inputArray(81, 3) = 17
        inputArray(81, 4) = 29
        inputArray(81, 5) = 31
        inputArray(81, 6) = 34
        inputArray(81, 7) = 7

        inputArray(82, 1) = 9
        inputArray(82, 2) = 16
        inputArray(82, 3) = 19
        inputArray(82, 4) = 22
        inputArray(82, 5) = 27
        inputArray(82, 6) = 34
        inputArray(82, 7) = 4

        inputArray(83, 1) = 2
        inputArray(83, 2) = 3
        inputArray(83, 3) = 5
        inputArray(83, 4) = 24
        inputArray(83, 5) = 33
        inputArray(83, 6) = 36
        inputArray(83, 7) = 12

        inputArray(84, 1) = 7
        inputArray(84, 2) = 13
        inputArray(84, 3) = 14
        inputArray(84, 4) = 15
        inputArray(84, 5) = 20
        inputArray(84, 6) = 33
        inputArray(84, 7) = 36

        ' Row 85 holds the run 5, 6, 7, 8, four consecutive numbers. A run counter must keep
        ' extending across all of columns 1 to 4 rather than stopping at a pair. The main numbers
        ' sum to 76.
        inputArray(85, 1) = 5
        inputArray(85, 2) = 6
        inputArray(85, 3) = 7
        inputArray(85, 4) = 8
        inputArray(85, 5) = 15
        inputArray(85, 6) = 35
        inputArray(85, 7) = 28

        inputArray(86, 1) = 5
        inputArray(86, 2) = 17
        inputArray(86, 3) = 20
        inputArray(86, 4) = 22
        inputArray(86, 5) = 29
        inputArray(86, 6) = 34
        inputArray(86, 7) = 14

        inputArray(87, 1) = 6
        inputArray(87, 2) = 14
        inputArray(87, 3) = 23
        inputArray(87, 4) = 29
        inputArray(87, 5) = 31
        inputArray(87, 6) = 36
        inputArray(87, 7) = 37

        inputArray(88, 1) = 2
        inputArray(88, 2) = 7
        inputArray(88, 3) = 13
        inputArray(88, 4) = 16
        inputArray(88, 5) = 17
        inputArray(88, 6) = 24
        inputArray(88, 7) = 32

        inputArray(89, 1) = 13
        inputArray(89, 2) = 15
        inputArray(89, 3) = 27
        inputArray(89, 4) = 31
        inputArray(89, 5) = 35
        inputArray(89, 6) = 38
        inputArray(89, 7) = 7

        inputArray(90, 1) = 5
        inputArray(90, 2) = 10
        inputArray(90, 3) = 13
        inputArray(90, 4) = 34
        inputArray(90, 5) = 36
        inputArray(90, 6) = 38
        inputArray(90, 7) = 8

        inputArray(91, 1) = 2
        inputArray(91, 2) = 7
        inputArray(91, 3) = 14
        inputArray(91, 4) = 17
        inputArray(91, 5) = 29
        inputArray(91, 6) = 30
        inputArray(91, 7) = 11

        inputArray(92, 1) = 8
        inputArray(92, 2) = 16
        inputArray(92, 3) = 23
        inputArray(92, 4) = 24
        inputArray(92, 5) = 32
        inputArray(92, 6) = 33
        inputArray(92, 7) = 26

        inputArray(93, 1) = 5
        inputArray(93, 2) = 7
        inputArray(93, 3) = 15
        inputArray(93, 4) = 21
        inputArray(93, 5) = 27
        inputArray(93, 6) = 29
        inputArray(93, 7) = 38

        inputArray(94, 1) = 7
        inputArray(94, 2) = 10
        inputArray(94, 3) = 12
        inputArray(94, 4) = 22
        inputArray(94, 5) = 23
        inputArray(94, 6) = 35
        inputArray(94, 7) = 1

        ' Row 95 starts at 23, so none of its main numbers is below 23. Its bonus of 16 is lower
        ' than all of them, and the six main numbers sum to 188.
        inputArray(95, 1) = 23
        inputArray(95, 2) = 27
        inputArray(95, 3) = 29
        inputArray(95, 4) = 34
        inputArray(95, 5) = 37
        inputArray(95, 6) = 38
        inputArray(95, 7) = 16

        inputArray(96, 1) = 7
        inputArray(96, 2) = 8
        inputArray(96, 3) = 14
        inputArray(96, 4) = 22
        inputArray(96, 5) = 38
        inputArray(96, 6) = 40
        inputArray(96, 7) = 19

        inputArray(97, 1) = 10
        inputArray(97, 2) = 20
        inputArray(97, 3) = 23
        inputArray(97, 4) = 35
        inputArray(97, 5) = 36
        inputArray(97, 6) = 40
        inputArray(97, 7) = 19

        ' Row 98's bonus of 38 exceeds its largest main number, 36. It holds the pair 8, 9 and
        ' then steps by 3 and 2 through 12 and 14.
        inputArray(98, 1) = 8
        inputArray(98, 2) = 9
        inputArray(98, 3) = 12
        inputArray(98, 4) = 14
        inputArray(98, 5) = 21
        inputArray(98, 6) = 36
        inputArray(98, 7) = 38

        inputArray(99, 1) = 6
        inputArray(99, 2) = 13
        inputArray(99, 3) = 21
        inputArray(99, 4) = 27
        inputArray(99, 5) = 31
        inputArray(99, 6) = 36
        inputArray(99, 7) = 35

        inputArray(100, 1) = 2
        inputArray(100, 2) = 3
        inputArray(100, 3) = 19
        inputArray(100, 4) = 21
        inputArray(100, 5) = 24
        inputArray(100, 6) = 33
        inputArray(100, 7) = 17

        ' Row 101 ends with the run 31, 32, 33. Its bonus of 2 lies between the first two main
        ' numbers, 1 and 5.
        inputArray(101, 1) = 1
        inputArray(101, 2) = 5
        inputArray(101, 3) = 20
        inputArray(101, 4) = 31
        inputArray(101, 5) = 32
        inputArray(101, 6) = 33
        inputArray(101, 7) = 2

        ' Every cell gets a fixed literal. Calling the method again rewrites rows 1 to 103 with
        ' the same values and erases any change made to them in between.
        inputArray(102, 1) = 5
        inputArray(102, 2) = 12
        inputArray(102, 3) = 22
        inputArray(102, 4) = 23
        inputArray(102, 5) = 27
        inputArray(102, 6) = 34
        inputArray(102, 7) = 7

        ' Row 103 is the last row written. Statistics that loop over rows should stop at 103,
        ' because any higher rows keep whatever they held before this call.
        inputArray(103, 1) = 2
        ' The last row holds the pair 20, 21, which the next value, 23, does not extend. Its main
        ' numbers sum to 2 + 6 + 7 + 20 + 21 + 23 = 79, and its bonus of 37 is above all of them.
        inputArray(103, 2) = 6
        inputArray(103, 3) = 7
        inputArray(103, 4) = 20
        inputArray(103, 5) = 21
        inputArray(103, 6) = 23
        inputArray(103, 7) = 37

    End Sub

End Class
