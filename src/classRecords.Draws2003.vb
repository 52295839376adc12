Partial Public Class classRecords
    ''' <summary>
    ''' Fills a caller-supplied two-dimensional array with 117 stored entries of seven numbers each,
    ''' so entry n, position p is read back as inputArray(n, p).
    ''' </summary>
    Public Sub loadPass2003(ByRef inputArray As Array)
        ' Entry 1 is the first of the 117 blocks. Each block sets positions 1 through 7 of one
        ' entry, and the blocks do not depend on each other or on their order.
        inputArray(1, 1) = 23
        ' Because the parameter is declared As Array and not as a typed two-dimensional array,
        ' each indexed write here is resolved by late binding at run time. The file therefore
        ' compiles only with Option Strict Off. The element type of the array the caller passes
        ' must be able to take whole numbers such as 27.
        inputArray(1, 2) = 27
        inputArray(1, 3) = 26
        inputArray(1, 4) = 5
        inputArray(1, 5) = 16
        inputArray(1, 6) = 6
        ' Once position 7 is set, entry 1 holds 23, 27, 26, 5, 16, 6 and 46. Their sum is
        ' 23+27+26+5+16+6+46 = 149, a quick figure to recompute after editing any value in this
        ' block to confirm the intended seven numbers went in.
        inputArray(1, 7) = 46

        ' Within an entry, the position index fixes where each number sits. Readers that treat a
        ' given position specially depend on these seven being kept in this order rather than
        ' sorted.
        inputArray(2, 1) = 10
        inputArray(2, 2) = 43
        inputArray(2, 3) = 12
        inputArray(2, 4) = 38
        inputArray(2, 5) = 9
        inputArray(2, 6) = 26
        inputArray(2, 7) = 15

        ' The first index runs from 1 to 117 and the second from 1 to 7, so the caller's array
        ' needs upper bounds of at least 117 and 7, as in Dim a(117, 7). Visual Basic arrays start
        ' at 0, so row 0 and column 0 exist but are never written here and keep whatever the
        ' caller put in them.
        inputArray(3, 1) = 8
        inputArray(3, 2) = 23
        inputArray(3, 3) = 22
        inputArray(3, 4) = 49
        inputArray(3, 5) = 21
        inputArray(3, 6) = 17
        inputArray(3, 7) = 24

        ' If the array passed in is smaller in either dimension, the first write past its bound
        ' raises an exception and the sub stops there. Every cell written before that point stays
        ' changed in the caller's array, so a failed call can leave it partly filled rather than
        ' untouched.
        inputArray(4, 1) = 32
        inputArray(4, 2) = 28
        inputArray(4, 3) = 33
        inputArray(4, 4) = 11
        inputArray(4, 5) = 13
        inputArray(4, 6) = 7
        inputArray(4, 7) = 20

        ' The sub never reads the array before writing. A second call therefore stores the same
        ' values in the same cells and leaves the array exactly as the first call did. Cells
        ' outside rows 1 to 117 and columns 1 to 7 are neither cleared nor touched, on the first
        ' call or any later one.
        inputArray(5, 1) = 2
        inputArray(5, 2) = 40
        inputArray(5, 3) = 39
        inputArray(5, 4) = 42
        inputArray(5, 5) = 34
        inputArray(5, 6) = 36
        inputArray(5, 7) = 29

        ' Every value stored across the 117 entries lies between 1 and 49; entry 6, with 49 at
        ' position 2, shows the top of that range. The sub checks nothing, so a value outside that
        ' range typed in while editing would be stored just the same.
        inputArray(6, 1) = 44
        inputArray(6, 2) = 49
        inputArray(6, 3) = 16
        inputArray(6, 4) = 20
        inputArray(6, 5) = 21
        inputArray(6, 6) = 43
        inputArray(6, 7) = 6

        ' A value can recur in another entry at a different position. Here 49 sits at position 3
        ' in entry 7, after position 2 in entry 6. Any lookup by value has to scan both dimensions
        ' rather than assume a value belongs to one entry or one position.
        inputArray(7, 1) = 36
        inputArray(7, 2) = 6
        inputArray(7, 3) = 38
        inputArray(7, 4) = 27
        inputArray(7, 5) = 14
        inputArray(7, 6) = 23
        inputArray(7, 7) = 49

        inputArray(8, 1) = 30
        inputArray(8, 2) = 10
        inputArray(8, 3) = 25
        inputArray(8, 4) = 46
        inputArray(8, 5) = 5
        inputArray(8, 6) = 41
        inputArray(8, 7) = 48

        ' Entry 9 holds seven different values: 7, 28, 8, 4, 5, 6 and 23. The sub never tests for
        ' repeats, so an edit that put the same number twice into one entry would be stored
        ' without complaint, and only a reader that checks could notice it.
        inputArray(9, 1) = 7
        inputArray(9, 2) = 28
        inputArray(9, 3) = 8
        inputArray(9, 4) = 4
        inputArray(9, 5) = 5
        inputArray(9, 6) = 6
        inputArray(9, 7) = 23

        ' Entries 2 and 10 both have 43 at position 2 and 12 at position 3, yet differ at every
        ' other position. Comparing two entries by one or two positions can therefore report a
        ' match where the full seven values disagree.
        inputArray(10, 1) = 28
        inputArray(10, 2) = 43
        inputArray(10, 3) = 12
        inputArray(10, 4) = 7
        inputArray(10, 5) = 20
        inputArray(10, 6) = 27
        inputArray(10, 7) = 46

        ' The parameter is ByRef, but the sub only writes into elements and never assigns a new
        ' array to inputArray. The caller sees the same result it would get with ByVal, because an
        ' array is a reference type and the writes land in the caller's array object either way.
        inputArray(11, 1) = 18
        inputArray(11, 2) = 31
        inputArray(11, 3) = 26
        inputArray(11, 4) = 11
        inputArray(11, 5) = 46
        inputArray(11, 6) = 4
        inputArray(11, 7) = 16

        ' Each store supplies exactly two indices, so the argument must be a two-dimensional
        ' array. A one-dimensional or three-dimensional array, or Nothing, makes the very first
        ' write to entry 1 raise an exception before any value is stored. In that case the
        ' caller's data is left as it was.
        inputArray(12, 1) = 22
        inputArray(12, 2) = 11
        inputArray(12, 3) = 28
        inputArray(12, 4) = 38
        inputArray(12, 5) = 40
        inputArray(12, 6) = 23
        inputArray(12, 7) = 29

        ' To read the fourth number of entry 13, a caller uses inputArray(13, 4) and gets 39.
        ' Swapping the indices to inputArray(4, 13) would ask for position 13 of entry 4. That
        ' lies past the second-dimension bound of 7 that this table needs, so the order of the two
        ' indices matters.
        inputArray(13, 1) = 12
        inputArray(13, 2) = 8
        inputArray(13, 3) = 24
        inputArray(13, 4) = 39
        inputArray(13, 5) = 4
        inputArray(13, 6) = 40
        inputArray(13, 7) = 18

        inputArray(14, 1) = 20
        inputArray(14, 2) = 49
        inputArray(14, 3) = 19
        inputArray(14, 4) = 10
        inputArray(14, 5) = 16
        inputArray(14, 6) = 40
        inputArray(14, 7) = 24

        inputArray(15, 1) = 41
        inputArray(15, 2) = 48
        inputArray(15, 3) = 13
        inputArray(15, 4) = 24
        inputArray(15, 5) = 16
        ' The value 1 here is the smallest in the table. It appears again at position 4 of entry
        ' 58 and at position 1 of entry 117, so a search for the minimum value finds several
        ' entries, not a single one.
        inputArray(15, 6) = 1
        inputArray(15, 7) = 35

        inputArray(16, 1) = 42
        inputArray(16, 2) = 19
        inputArray(16, 3) = 13
        inputArray(16, 4) = 45
        inputArray(16, 5) = 28
        inputArray(16, 6) = 23
        inputArray(16, 7) = 15

        inputArray(17, 1) = 25
        inputArray(17, 2) = 4
        inputArray(17, 3) = 21
        inputArray(17, 4) = 12
        inputArray(17, 5) = 9
        inputArray(17, 6) = 34
        inputArray(17, 7) = 36

        inputArray(18, 1) = 38
        inputArray(18, 2) = 9
        inputArray(18, 3) = 44
        inputArray(18, 4) = 42
        inputArray(18, 5) = 32
        inputArray(18, 6) = 33
        inputArray(18, 7) = 43

        inputArray(19, 1) = 48
        inputArray(19, 2) = 15
        inputArray(19, 3) = 40
        inputArray(19, 4) = 20
        inputArray(19, 5) = 35
        inputArray(19, 6) = 45
        inputArray(19, 7) = 30

        inputArray(20, 1) = 10
        inputArray(20, 2) = 35
        inputArray(20, 3) = 39
        inputArray(20, 4) = 31
        inputArray(20, 5) = 22
        inputArray(20, 6) = 20
        inputArray(20, 7) = 17

        inputArray(21, 1) = 49
        inputArray(21, 2) = 21
        inputArray(21, 3) = 3
        inputArray(21, 4) = 20
        inputArray(21, 5) = 43
        inputArray(21, 6) = 2
        inputArray(21, 7) = 32

        inputArray(22, 1) = 22
        inputArray(22, 2) = 23
        inputArray(22, 3) = 35
        inputArray(22, 4) = 8
        inputArray(22, 5) = 24
        inputArray(22, 6) = 10
        inputArray(22, 7) = 33

        inputArray(23, 1) = 13
        inputArray(23, 2) = 14
        inputArray(23, 3) = 39
        inputArray(23, 4) = 23
        inputArray(23, 5) = 21
        inputArray(23, 6) = 42
        inputArray(23, 7) = 36

        inputArray(24, 1) = 30
        inputArray(24, 2) = 28
        inputArray(24, 3) = 23
        inputArray(24, 4) = 34
        inputArray(24, 5) = 13
        inputArray(24, 6) = 42
        inputArray(24, 7) = 20

        inputArray(25, 1) = 48
        inputArray(25, 2) = 22
        inputArray(25, 3) = 21
        inputArray(25, 4) = 9
        inputArray(25, 5) = 26
        inputArray(25, 6) = 37
        inputArray(25, 7) = 35

        ' Entries 25 and 26 both start with 48 at position 1. Sorting or grouping entries by their
        ' first value alone would place them together even though their remaining six values
        ' differ.
        inputArray(26, 1) = 48
        inputArray(26, 2) = 12
        inputArray(26, 3) = 43
        inputArray(26, 4) = 30
        inputArray(26, 5) = 40
        inputArray(26, 6) = 17
        inputArray(26, 7) = 18

        inputArray(27, 1) = 32
        inputArray(27, 2) = 29
        inputArray(27, 3) = 21
        inputArray(27, 4) = 43
        inputArray(27, 5) = 38
        inputArray(27, 6) = 41
        inputArray(27, 7) = 7

        inputArray(28, 1) = 13
        inputArray(28, 2) = 6
        inputArray(28, 3) = 47
        inputArray(28, 4) = 11
        inputArray(28, 5) = 40
        inputArray(28, 6) = 24
        inputArray(28, 7) = 42

        inputArray(29, 1) = 7
        inputArray(29, 2) = 11
        inputArray(29, 3) = 33
        inputArray(29, 4) = 23
        inputArray(29, 5) = 13
        inputArray(29, 6) = 31
        inputArray(29, 7) = 28

        inputArray(30, 1) = 37
        inputArray(30, 2) = 39
        inputArray(30, 3) = 15
        inputArray(30, 4) = 28
        inputArray(30, 5) = 27
        inputArray(30, 6) = 9
        inputArray(30, 7) = 33

        inputArray(31, 1) = 38
        inputArray(31, 2) = 12
        inputArray(31, 3) = 45
        inputArray(31, 4) = 26
        inputArray(31, 5) = 18
        inputArray(31, 6) = 34
        inputArray(31, 7) = 43

        inputArray(32, 1) = 31
        inputArray(32, 2) = 36
        inputArray(32, 3) = 26
        inputArray(32, 4) = 7
        inputArray(32, 5) = 27
        inputArray(32, 6) = 14
        inputArray(32, 7) = 43

        inputArray(33, 1) = 20
        inputArray(33, 2) = 11
        inputArray(33, 3) = 14
        inputArray(33, 4) = 47
        inputArray(33, 5) = 17
        inputArray(33, 6) = 42
        inputArray(33, 7) = 27

        inputArray(34, 1) = 37
        inputArray(34, 2) = 47
        inputArray(34, 3) = 49
        inputArray(34, 4) = 30
        inputArray(34, 5) = 19
        inputArray(34, 6) = 41
        inputArray(34, 7) = 3

        inputArray(35, 1) = 10
        inputArray(35, 2) = 19
        inputArray(35, 3) = 35
        inputArray(35, 4) = 8
        inputArray(35, 5) = 31
        inputArray(35, 6) = 3
        inputArray(35, 7) = 36

        inputArray(36, 1) = 19
        inputArray(36, 2) = 7
        inputArray(36, 3) = 30
        inputArray(36, 4) = 44
        inputArray(36, 5) = 37
        inputArray(36, 6) = 34
        inputArray(36, 7) = 48

        inputArray(37, 1) = 11
        inputArray(37, 2) = 29
        inputArray(37, 3) = 32
        inputArray(37, 4) = 20
        inputArray(37, 5) = 33
        inputArray(37, 6) = 23
        inputArray(37, 7) = 35

        inputArray(38, 1) = 35
        inputArray(38, 2) = 34
        inputArray(38, 3) = 9
        inputArray(38, 4) = 29
        inputArray(38, 5) = 17
        inputArray(38, 6) = 20
        inputArray(38, 7) = 18

        inputArray(39, 1) = 29
        inputArray(39, 2) = 8
        inputArray(39, 3) = 36
        inputArray(39, 4) = 38
        inputArray(39, 5) = 32
        inputArray(39, 6) = 31
        inputArray(39, 7) = 12

        inputArray(40, 1) = 39
        inputArray(40, 2) = 28
        inputArray(40, 3) = 6
        inputArray(40, 4) = 43
        inputArray(40, 5) = 45
        inputArray(40, 6) = 40
        inputArray(40, 7) = 42

        inputArray(41, 1) = 23
        inputArray(41, 2) = 14
        inputArray(41, 3) = 43
        inputArray(41, 4) = 28
        inputArray(41, 5) = 8
        inputArray(41, 6) = 17
        inputArray(41, 7) = 26

        ' Each entry index is a literal repeated in seven statements. Mistyping one, for example
        ' writing 41 for 42 on a single line, would silently overwrite a cell of entry 41 rather
        ' than fail. That cell would then hold a value from the wrong block, and the intended cell
        ' of entry 42 would keep its old content.
        inputArray(42, 1) = 49
        inputArray(42, 2) = 31
        inputArray(42, 3) = 27
        inputArray(42, 4) = 28
        inputArray(42, 5) = 29
        inputArray(42, 6) = 1
        inputArray(42, 7) = 6

        inputArray(43, 1) = 31
        inputArray(43, 2) = 16
        inputArray(43, 3) = 47
        inputArray(43, 4) = 13
        inputArray(43, 5) = 39
        inputArray(43, 6) = 19
        inputArray(43, 7) = 29

        inputArray(44, 1) = 21
        inputArray(44, 2) = 37
        inputArray(44, 3) = 47
        inputArray(44, 4) = 12
        inputArray(44, 5) = 2
        inputArray(44, 6) = 49
        inputArray(44, 7) = 11

        inputArray(45, 1) = 9
        inputArray(45, 2) = 44
        inputArray(45, 3) = 30
        inputArray(45, 4) = 48
        inputArray(45, 5) = 27
        inputArray(45, 6) = 33
        inputArray(45, 7) = 37

        inputArray(46, 1) = 10
        inputArray(46, 2) = 19
        inputArray(46, 3) = 44
        inputArray(46, 4) = 26
        inputArray(46, 5) = 30
        inputArray(46, 6) = 32
        inputArray(46, 7) = 29

        inputArray(47, 1) = 27
        inputArray(47, 2) = 38
        inputArray(47, 3) = 31
        inputArray(47, 4) = 14
        inputArray(47, 5) = 44
        inputArray(47, 6) = 3
        inputArray(47, 7) = 26

        inputArray(48, 1) = 22
        inputArray(48, 2) = 3
        inputArray(48, 3) = 11
        inputArray(48, 4) = 18
        inputArray(48, 5) = 24
        inputArray(48, 6) = 37
        inputArray(48, 7) = 49

        inputArray(49, 1) = 4
        inputArray(49, 2) = 10
        inputArray(49, 3) = 24
        inputArray(49, 4) = 47
        inputArray(49, 5) = 3
        inputArray(49, 6) = 26
        inputArray(49, 7) = 12

        inputArray(50, 1) = 21
        inputArray(50, 2) = 2
        inputArray(50, 3) = 37
        inputArray(50, 4) = 44
        inputArray(50, 5) = 10
        inputArray(50, 6) = 22
        inputArray(50, 7) = 47

        inputArray(51, 1) = 37
        inputArray(51, 2) = 9
        inputArray(51, 3) = 40
        inputArray(51, 4) = 29
        inputArray(51, 5) = 7
        inputArray(51, 6) = 26
        inputArray(51, 7) = 11

        inputArray(52, 1) = 18
        inputArray(52, 2) = 16
        inputArray(52, 3) = 32
        inputArray(52, 4) = 47
        inputArray(52, 5) = 44
        inputArray(52, 6) = 14
        inputArray(52, 7) = 2

        ' A mistyped position index behaves differently from a mistyped entry index. Position 8 or
        ' higher exceeds the second-dimension bound of 7 and raises an exception at run time. A
        ' wrong position from 1 to 7 overwrites a neighbouring value in the same entry without any
        ' error.
        inputArray(53, 1) = 47
        inputArray(53, 2) = 20
        inputArray(53, 3) = 39
        inputArray(53, 4) = 6
        inputArray(53, 5) = 12
        inputArray(53, 6) = 5
        inputArray(53, 7) = 38

        inputArray(54, 1) = 12
        inputArray(54, 2) = 46
        inputArray(54, 3) = 1
        inputArray(54, 4) = 16
        inputArray(54, 5) = 13
        inputArray(54, 6) = 36
        inputArray(54, 7) = 49

        inputArray(55, 1) = 23
        inputArray(55, 2) = 15
        inputArray(55, 3) = 1
        inputArray(55, 4) = 33
        inputArray(55, 5) = 6
        inputArray(55, 6) = 21
        inputArray(55, 7) = 30

        inputArray(56, 1) = 42
        inputArray(56, 2) = 24
        inputArray(56, 3) = 28
        inputArray(56, 4) = 29
        inputArray(56, 5) = 30
        inputArray(56, 6) = 49
        inputArray(56, 7) = 47

        inputArray(57, 1) = 17
        inputArray(57, 2) = 31
        inputArray(57, 3) = 28
        inputArray(57, 4) = 37
        inputArray(57, 5) = 43
        inputArray(57, 6) = 14
        inputArray(57, 7) = 39

        ' Entry 58 holds 4, 7, 5, 1, 9, 27 and 21, which sum to 74. Entry 1 sums to 149, so sums
        ' across entries vary widely, and code relying on a total has to compute it from the seven
        ' cells each time.
        inputArray(58, 1) = 4
        inputArray(58, 2) = 7
        inputArray(58, 3) = 5
        inputArray(58, 4) = 1
        inputArray(58, 5) = 9
        inputArray(58, 6) = 27
        inputArray(58, 7) = 21

        inputArray(59, 1) = 12
        inputArray(59, 2) = 24
        inputArray(59, 3) = 30
        inputArray(59, 4) = 39
        inputArray(59, 5) = 16
        inputArray(59, 6) = 21
        inputArray(59, 7) = 7

        inputArray(60, 1) = 7
        inputArray(60, 2) = 31
        inputArray(60, 3) = 10
        inputArray(60, 4) = 5
        inputArray(60, 5) = 23
        inputArray(60, 6) = 34
        inputArray(60, 7) = 38

        inputArray(61, 1) = 6
        inputArray(61, 2) = 29
        inputArray(61, 3) = 9
        inputArray(61, 4) = 14
        inputArray(61, 5) = 17
        inputArray(61, 6) = 2
        inputArray(61, 7) = 22

        inputArray(62, 1) = 24
        inputArray(62, 2) = 18
        inputArray(62, 3) = 46
        inputArray(62, 4) = 26
        inputArray(62, 5) = 29
        inputArray(62, 6) = 30
        inputArray(62, 7) = 39

        inputArray(63, 1) = 25
        inputArray(63, 2) = 34
        inputArray(63, 3) = 14
        inputArray(63, 4) = 12
        inputArray(63, 5) = 30
        inputArray(63, 6) = 35
        inputArray(63, 7) = 23

        inputArray(64, 1) = 2
        inputArray(64, 2) = 34
        inputArray(64, 3) = 11
        inputArray(64, 4) = 6
        inputArray(64, 5) = 20
        inputArray(64, 6) = 5
        inputArray(64, 7) = 32

        inputArray(65, 1) = 24
        inputArray(65, 2) = 47
        inputArray(65, 3) = 18
        inputArray(65, 4) = 17
        inputArray(65, 5) = 15
        inputArray(65, 6) = 5
        inputArray(65, 7) = 7

        inputArray(66, 1) = 16
        inputArray(66, 2) = 33
        inputArray(66, 3) = 36
        inputArray(66, 4) = 31
        inputArray(66, 5) = 38
        inputArray(66, 6) = 29
        inputArray(66, 7) = 4

        inputArray(67, 1) = 2
        inputArray(67, 2) = 45
        inputArray(67, 3) = 41
        inputArray(67, 4) = 42
        inputArray(67, 5) = 22
        inputArray(67, 6) = 39
        inputArray(67, 7) = 26

        inputArray(68, 1) = 2
        inputArray(68, 2) = 31
        inputArray(68, 3) = 17
        inputArray(68, 4) = 12
        inputArray(68, 5) = 40
        inputArray(68, 6) = 37
        inputArray(68, 7) = 1

        ' The 117 entries of seven values give 819 stored numbers in all, each written by its own
        ' statement. Adding or removing a value therefore means adding or removing a whole
        ' assignment line. Only a statement that exists here sets a cell.
        inputArray(69, 1) = 28
        inputArray(69, 2) = 42
        inputArray(69, 3) = 17
        inputArray(69, 4) = 26
        inputArray(69, 5) = 16
        inputArray(69, 6) = 40
        inputArray(69, 7) = 44

        inputArray(70, 1) = 33
        inputArray(70, 2) = 18
        inputArray(70, 3) = 9
        inputArray(70, 4) = 38
        inputArray(70, 5) = 26
        inputArray(70, 6) = 6
        inputArray(70, 7) = 29

        inputArray(71, 1) = 11
        inputArray(71, 2) = 18
        inputArray(71, 3) = 27
        inputArray(71, 4) = 2
        inputArray(71, 5) = 20
        inputArray(71, 6) = 17
        inputArray(71, 7) = 10

        inputArray(72, 1) = 6
        inputArray(72, 2) = 39
        inputArray(72, 3) = 3
        inputArray(72, 4) = 8
        inputArray(72, 5) = 2
        inputArray(72, 6) = 25
        inputArray(72, 7) = 38

        inputArray(73, 1) = 30
        inputArray(73, 2) = 47
        inputArray(73, 3) = 13
        inputArray(73, 4) = 36
        inputArray(73, 5) = 20
        inputArray(73, 6) = 16
        inputArray(73, 7) = 24

        inputArray(74, 1) = 18
        inputArray(74, 2) = 36
        inputArray(74, 3) = 9
        inputArray(74, 4) = 10
        inputArray(74, 5) = 21
        inputArray(74, 6) = 45
        inputArray(74, 7) = 6

        inputArray(75, 1) = 33
        inputArray(75, 2) = 14
        inputArray(75, 3) = 31
        inputArray(75, 4) = 8
        inputArray(75, 5) = 36
        inputArray(75, 6) = 42
        inputArray(75, 7) = 34

        inputArray(76, 1) = 25
        inputArray(76, 2) = 7
        inputArray(76, 3) = 37
        inputArray(76, 4) = 39
        inputArray(76, 5) = 10
        inputArray(76, 6) = 21
        inputArray(76, 7) = 9

        inputArray(77, 1) = 36
        inputArray(77, 2) = 28
        inputArray(77, 3) = 27
        inputArray(77, 4) = 41
        inputArray(77, 5) = 5
        inputArray(77, 6) = 6
        inputArray(77, 7) = 47

        inputArray(78, 1) = 22
        inputArray(78, 2) = 25
        inputArray(78, 3) = 17
        inputArray(78, 4) = 15
        inputArray(78, 5) = 28
        inputArray(78, 6) = 16
        inputArray(78, 7) = 12

        inputArray(79, 1) = 4
        inputArray(79, 2) = 26
        inputArray(79, 3) = 17
        inputArray(79, 4) = 38
        inputArray(79, 5) = 1
        inputArray(79, 6) = 44
        inputArray(79, 7) = 11

        inputArray(80, 1) = 28
        inputArray(80, 2) = 21
        inputArray(80, 3) = 7
        inputArray(80, 4) = 41
        inputArray(80, 5) = 31
        inputArray(80, 6) = 12
        inputArray(80, 7) = 3

        ' The values are whole-number literals, so they go into the array as Integer unless the
        ' element type of the caller's array causes a conversion on store. With an Object array,
        ' each cell receives a boxed Integer that later strict code must convert before doing
        ' arithmetic.
        inputArray(81, 1) = 41
        inputArray(81, 2) = 5
        inputArray(81, 3) = 1
        inputArray(81, 4) = 28
        inputArray(81, 5) = 21
        inputArray(81, 6) = 35
        inputArray(81, 7) = 38

        inputArray(82, 1) = 4
        inputArray(82, 2) = 48
        inputArray(82, 3) = 13
        inputArray(82, 4) = 43
        inputArray(82, 5) = 2
        inputArray(82, 6) = 49
        inputArray(82, 7) = 24

        inputArray(83, 1) = 18
        inputArray(83, 2) = 28
        inputArray(83, 3) = 5
        inputArray(83, 4) = 14
        inputArray(83, 5) = 4
        inputArray(83, 6) = 31
        inputArray(83, 7) = 24

        inputArray(84, 1) = 2
        inputArray(84, 2) = 43
        inputArray(84, 3) = 31
        inputArray(84, 4) = 9
        inputArray(84, 5) = 13
        inputArray(84, 6) = 3
        inputArray(84, 7) = 10

        inputArray(85, 1) = 13
        inputArray(85, 2) = 49
        inputArray(85, 3) = 2
        inputArray(85, 4) = 22
        inputArray(85, 5) = 39
        inputArray(85, 6) = 20
        inputArray(85, 7) = 41

        inputArray(86, 1) = 41
        inputArray(86, 2) = 42
        inputArray(86, 3) = 2
        inputArray(86, 4) = 9
        inputArray(86, 5) = 40
        inputArray(86, 6) = 7
        inputArray(86, 7) = 28

        inputArray(87, 1) = 27
        inputArray(87, 2) = 38
        inputArray(87, 3) = 28
        inputArray(87, 4) = 10
        inputArray(87, 5) = 18
        inputArray(87, 6) = 24
        inputArray(87, 7) = 21

        inputArray(88, 1) = 7
        inputArray(88, 2) = 39
        inputArray(88, 3) = 10
        inputArray(88, 4) = 15
        inputArray(88, 5) = 4
        inputArray(88, 6) = 19
        inputArray(88, 7) = 22

        inputArray(89, 1) = 41
        inputArray(89, 2) = 31
        inputArray(89, 3) = 8
        inputArray(89, 4) = 47
        inputArray(89, 5) = 33
        inputArray(89, 6) = 23
        inputArray(89, 7) = 38

        inputArray(90, 1) = 28
        inputArray(90, 2) = 33
        inputArray(90, 3) = 47
        inputArray(90, 4) = 38
        inputArray(90, 5) = 17
        inputArray(90, 6) = 42
        inputArray(90, 7) = 34

        inputArray(91, 1) = 23
        inputArray(91, 2) = 40
        inputArray(91, 3) = 31
        inputArray(91, 4) = 19
        inputArray(91, 5) = 44
        inputArray(91, 6) = 47
        inputArray(91, 7) = 3

        inputArray(92, 1) = 37
        inputArray(92, 2) = 9
        inputArray(92, 3) = 16
        inputArray(92, 4) = 30
        inputArray(92, 5) = 31
        inputArray(92, 6) = 32
        inputArray(92, 7) = 24

        inputArray(93, 1) = 6
        inputArray(93, 2) = 27
        inputArray(93, 3) = 36
        inputArray(93, 4) = 43
        inputArray(93, 5) = 49
        inputArray(93, 6) = 38
        inputArray(93, 7) = 40

        ' Inserting a new entry between two existing blocks would mean renumbering every later
        ' block, because the entry number is the literal index in each statement. No loop or
        ' counter in this sub derives it, so nothing shifts automatically.
        inputArray(94, 1) = 14
        inputArray(94, 2) = 39
        inputArray(94, 3) = 42
        inputArray(94, 4) = 20
        inputArray(94, 5) = 26
        inputArray(94, 6) = 40
        inputArray(94, 7) = 12

        inputArray(95, 1) = 44
        inputArray(95, 2) = 41
        inputArray(95, 3) = 24
        inputArray(95, 4) = 35
        inputArray(95, 5) = 25
        inputArray(95, 6) = 47
        inputArray(95, 7) = 38

        inputArray(96, 1) = 30
        inputArray(96, 2) = 15
        inputArray(96, 3) = 43
        inputArray(96, 4) = 21
        inputArray(96, 5) = 10
        inputArray(96, 6) = 7
        inputArray(96, 7) = 8

        inputArray(97, 1) = 47
        inputArray(97, 2) = 21
        inputArray(97, 3) = 42
        inputArray(97, 4) = 25
        inputArray(97, 5) = 49
        inputArray(97, 6) = 7
        inputArray(97, 7) = 1

        inputArray(98, 1) = 39
        inputArray(98, 2) = 17
        inputArray(98, 3) = 10
        inputArray(98, 4) = 45
        inputArray(98, 5) = 19
        inputArray(98, 6) = 11
        inputArray(98, 7) = 15

        inputArray(99, 1) = 8
        inputArray(99, 2) = 12
        inputArray(99, 3) = 4
        inputArray(99, 4) = 23
        inputArray(99, 5) = 15
        inputArray(99, 6) = 33
        inputArray(99, 7) = 36

        inputArray(100, 1) = 9
        inputArray(100, 2) = 41
        inputArray(100, 3) = 18
        inputArray(100, 4) = 22
        inputArray(100, 5) = 6
        inputArray(100, 6) = 31
        inputArray(100, 7) = 24

        inputArray(101, 1) = 5
        inputArray(101, 2) = 49
        inputArray(101, 3) = 28
        inputArray(101, 4) = 14
        inputArray(101, 5) = 27
        inputArray(101, 6) = 6
        inputArray(101, 7) = 42

        inputArray(102, 1) = 37
        inputArray(102, 2) = 1
        inputArray(102, 3) = 4
        inputArray(102, 4) = 28
        inputArray(102, 5) = 19
        inputArray(102, 6) = 49
        inputArray(102, 7) = 29

        ' Entry 103 holds 44, 48, 37, 29, 28, 25 and 43, which sum to 254, well above the 74 of
        ' entry 58. This shows that neither the sum nor the spread of values is held constant
        ' across entries.
        inputArray(103, 1) = 44
        inputArray(103, 2) = 48
        inputArray(103, 3) = 37
        inputArray(103, 4) = 29
        inputArray(103, 5) = 28
        inputArray(103, 6) = 25
        inputArray(103, 7) = 43

        inputArray(104, 1) = 11
        inputArray(104, 2) = 22
        inputArray(104, 3) = 34
        inputArray(104, 4) = 48
        inputArray(104, 5) = 14
        inputArray(104, 6) = 24
        inputArray(104, 7) = 43

        inputArray(105, 1) = 31
        inputArray(105, 2) = 34
        inputArray(105, 3) = 18
        inputArray(105, 4) = 25
        inputArray(105, 5) = 37
        inputArray(105, 6) = 35
        inputArray(105, 7) = 5

        inputArray(106, 1) = 11
        inputArray(106, 2) = 48
        inputArray(106, 3) = 39
        inputArray(106, 4) = 30
        inputArray(106, 5) = 41
        inputArray(106, 6) = 13
        inputArray(106, 7) = 45

        inputArray(107, 1) = 15
        inputArray(107, 2) = 45
        inputArray(107, 3) = 7
        inputArray(107, 4) = 10
        inputArray(107, 5) = 49
        inputArray(107, 6) = 38
        inputArray(107, 7) = 22

        inputArray(108, 1) = 4
        inputArray(108, 2) = 2
        inputArray(108, 3) = 46
        inputArray(108, 4) = 14
        inputArray(108, 5) = 3
        inputArray(108, 6) = 44
        inputArray(108, 7) = 5

        inputArray(109, 1) = 41
        inputArray(109, 2) = 18
        inputArray(109, 3) = 48
        inputArray(109, 4) = 12
        inputArray(109, 5) = 8
        inputArray(109, 6) = 23
        inputArray(109, 7) = 19

        inputArray(110, 1) = 2
        inputArray(110, 2) = 39
        inputArray(110, 3) = 25
        inputArray(110, 4) = 8
        inputArray(110, 5) = 19
        inputArray(110, 6) = 3
        inputArray(110, 7) = 49

        inputArray(111, 1) = 48
        inputArray(111, 2) = 35
        inputArray(111, 3) = 15
        inputArray(111, 4) = 20
        inputArray(111, 5) = 31
        inputArray(111, 6) = 10
        inputArray(111, 7) = 14

        ' The sub returns nothing and raises nothing on success. Its only effect is the set of
        ' cells written into the caller's array. A caller can rely on rows 1 to 117 and positions
        ' 1 to 7 being filled when the call returns normally.
        inputArray(112, 1) = 14
        inputArray(112, 2) = 35
        inputArray(112, 3) = 1
        inputArray(112, 4) = 22
        inputArray(112, 5) = 31
        inputArray(112, 6) = 19
        inputArray(112, 7) = 34

        inputArray(113, 1) = 22
        inputArray(113, 2) = 13
        inputArray(113, 3) = 33
        inputArray(113, 4) = 42
        inputArray(113, 5) = 29
        inputArray(113, 6) = 6
        inputArray(113, 7) = 11

        inputArray(114, 1) = 36
        inputArray(114, 2) = 48
        inputArray(114, 3) = 13
        inputArray(114, 4) = 37
        inputArray(114, 5) = 33
        inputArray(114, 6) = 11
        inputArray(114, 7) = 46

        inputArray(115, 1) = 42
        inputArray(115, 2) = 33
        inputArray(115, 3) = 44
        inputArray(115, 4) = 24
        inputArray(115, 5) = 31
        inputArray(115, 6) = 23
        inputArray(115, 7) = 27

        ' Entries near the end of the table follow the same seven-statement layout as the first.
        ' Any change to how many positions an entry carries would have to be made in every block
        ' down to entry 117, not in one place.
        inputArray(116, 1) = 48
        inputArray(116, 2) = 5
        inputArray(116, 3) = 17
        inputArray(116, 4) = 34
        inputArray(116, 5) = 42
        inputArray(116, 6) = 19
        inputArray(116, 7) = 44

        ' Entry 117 is the highest first-dimension index written. Callers that loop over entries
        ' should stop at 117, since any higher rows are not filled by this sub.
        inputArray(117, 1) = 1
        ' Reading inputArray(117, 1) returns 1 and inputArray(117, 7) returns 27. A caller
        ' checking that the array was filled can test the last entry, since it is written after
        ' all the others and a failure earlier in the sub would leave it unset.
        inputArray(117, 2) = 39
        inputArray(117, 3) = 47
        inputArray(117, 4) = 38
        inputArray(117, 5) = 36
        inputArray(117, 6) = 22
        ' Position 7 is the highest second-dimension index written for every entry.
        inputArray(117, 7) = 27

    End Sub
End Class
