' Fills a caller-supplied two-dimensional array with a fixed table of 110 rows of seven integers,
' all between 1 and 47, and overwrites whatever those cells held before. The method reads nothing
' and makes no decisions. Each statement is one literal assignment, run in row order and, within a
' row, from column 1 to column 7. The caller owns the array and must size it before the call so
' that the row index reaches at least 110 and the column index at least 7. The table exists in the
' array only after this method returns.
Partial Public Class classRecords
    ''' <summary>
    ''' The parameter is typed as System.Array, which has no indexer, so each inputArray(row,
    ''' column) assignment is resolved by late binding at run time. Rank and bounds errors therefore
    ''' surface only when the offending line executes, not at compile time. Arrays are reference
    ''' objects, so the writes reach the caller's array through the reference. The parameter itself
    ''' is never reassigned.
    ''' </summary>
    Public Sub loadpass1999(ByRef inputArray As Array)

' Indexing starts at 1 in both dimensions. Row 0 and column 0 are never written, so code that
' walks the array from index 0 will meet whatever those cells held before, for example 0 in a
' freshly created Integer array.
inputArray(1, 1) = 26

' Values within a row are not sorted. Row 1 runs 26, 1, 25, 38, 19, 12, 47, so a reader that needs
' ascending order, or the smallest number first, must sort a copy itself.
inputArray(1, 2) = 1

' Every value is an Integer literal, so the late-bound store must accept an Integer for each cell.
' An Integer(,) or Object(,) array takes them as they are.
inputArray(1, 3) = 25

inputArray(1, 4) = 38

inputArray(1, 5) = 19

inputArray(1, 6) = 12

' Column 7 is the highest column written. If the array's second upper bound is only 6, this
' assignment throws after cells (1,1) through (1,6) have already been set. The caller then has a
' partly filled first row rather than an untouched array.
inputArray(1, 7) = 47

' The row index moves on only after all seven columns of the previous row are set, so the table is
' written row by row. Any failure part way through leaves every earlier row complete.
inputArray(2, 1) = 45

inputArray(2, 2) = 38

inputArray(2, 3) = 33

inputArray(2, 4) = 18

inputArray(2, 5) = 8

inputArray(2, 6) = 32

' Calling the method again rewrites the same constants into the same cells. A repeated call gives
' an identical table and restores any of these cells that other code changed since the last call.
inputArray(2, 7) = 41

inputArray(3, 1) = 16

inputArray(3, 2) = 40

inputArray(3, 3) = 34

inputArray(3, 4) = 2

inputArray(3, 5) = 8

inputArray(3, 6) = 10

inputArray(3, 7) = 13

inputArray(4, 1) = 31

inputArray(4, 2) = 33

inputArray(4, 3) = 32

inputArray(4, 4) = 28

inputArray(4, 5) = 35

inputArray(4, 6) = 22

inputArray(4, 7) = 27

inputArray(5, 1) = 47

inputArray(5, 2) = 11

inputArray(5, 3) = 20

inputArray(5, 4) = 8

inputArray(5, 5) = 30

inputArray(5, 6) = 22

inputArray(5, 7) = 15

inputArray(6, 1) = 46

inputArray(6, 2) = 22

inputArray(6, 3) = 36

inputArray(6, 4) = 34

inputArray(6, 5) = 28

inputArray(6, 6) = 39

inputArray(6, 7) = 40

inputArray(7, 1) = 8

inputArray(7, 2) = 32

inputArray(7, 3) = 36

inputArray(7, 4) = 16

inputArray(7, 5) = 20

inputArray(7, 6) = 6

' Row 7 ends with 1 and row 1 ends with 47, the lowest and highest values in the table. Code that
' sizes a count or lookup array by value therefore needs slots up to index 47.
inputArray(7, 7) = 1

inputArray(8, 1) = 39

inputArray(8, 2) = 38

inputArray(8, 3) = 18

inputArray(8, 4) = 14

inputArray(8, 5) = 17

inputArray(8, 6) = 30

inputArray(8, 7) = 6

inputArray(9, 1) = 17

inputArray(9, 2) = 43

inputArray(9, 3) = 27

inputArray(9, 4) = 13

inputArray(9, 5) = 44

inputArray(9, 6) = 42

inputArray(9, 7) = 34

inputArray(10, 1) = 12

inputArray(10, 2) = 38

inputArray(10, 3) = 7

inputArray(10, 4) = 24

inputArray(10, 5) = 45

inputArray(10, 6) = 22

inputArray(10, 7) = 35

inputArray(11, 1) = 22

inputArray(11, 2) = 36

inputArray(11, 3) = 18

inputArray(11, 4) = 29

inputArray(11, 5) = 7

inputArray(11, 6) = 4

inputArray(11, 7) = 28

inputArray(12, 1) = 23

inputArray(12, 2) = 33

inputArray(12, 3) = 4

inputArray(12, 4) = 45

inputArray(12, 5) = 11

inputArray(12, 6) = 32

inputArray(12, 7) = 12

inputArray(13, 1) = 37

inputArray(13, 2) = 25

inputArray(13, 3) = 46

inputArray(13, 4) = 47

inputArray(13, 5) = 4

inputArray(13, 6) = 5

inputArray(13, 7) = 33

inputArray(14, 1) = 29

inputArray(14, 2) = 13

inputArray(14, 3) = 33

inputArray(14, 4) = 19

inputArray(14, 5) = 2

inputArray(14, 6) = 39

inputArray(14, 7) = 11

inputArray(15, 1) = 13

inputArray(15, 2) = 19

inputArray(15, 3) = 17

inputArray(15, 4) = 1

inputArray(15, 5) = 11

inputArray(15, 6) = 6

inputArray(15, 7) = 42

inputArray(16, 1) = 8

inputArray(16, 2) = 32

inputArray(16, 3) = 21

inputArray(16, 4) = 11

inputArray(16, 5) = 23

inputArray(16, 6) = 33

inputArray(16, 7) = 36

inputArray(17, 1) = 38

inputArray(17, 2) = 18

inputArray(17, 3) = 29

inputArray(17, 4) = 2

inputArray(17, 5) = 8

inputArray(17, 6) = 3

inputArray(17, 7) = 21

inputArray(18, 1) = 38

inputArray(18, 2) = 39

inputArray(18, 3) = 5

inputArray(18, 4) = 9

inputArray(18, 5) = 46

inputArray(18, 6) = 45

inputArray(18, 7) = 23

inputArray(19, 1) = 21

inputArray(19, 2) = 11

inputArray(19, 3) = 3

inputArray(19, 4) = 5

inputArray(19, 5) = 2

inputArray(19, 6) = 20

inputArray(19, 7) = 8

inputArray(20, 1) = 31

inputArray(20, 2) = 20

inputArray(20, 3) = 25

inputArray(20, 4) = 36

inputArray(20, 5) = 46

inputArray(20, 6) = 10

inputArray(20, 7) = 29

inputArray(21, 1) = 27

inputArray(21, 2) = 30

inputArray(21, 3) = 15

inputArray(21, 4) = 25

inputArray(21, 5) = 44

inputArray(21, 6) = 23

inputArray(21, 7) = 43

' Values repeat between rows: 26 opens rows 1, 22 and 28. A search for one value across the table
' can match several rows, and no single number identifies a row.
inputArray(22, 1) = 26

inputArray(22, 2) = 18

inputArray(22, 3) = 25

inputArray(22, 4) = 31

inputArray(22, 5) = 22

inputArray(22, 6) = 2

inputArray(22, 7) = 43

inputArray(23, 1) = 44

inputArray(23, 2) = 31

inputArray(23, 3) = 5

inputArray(23, 4) = 36

inputArray(23, 5) = 45

inputArray(23, 6) = 25

inputArray(23, 7) = 42

inputArray(24, 1) = 45

inputArray(24, 2) = 15

inputArray(24, 3) = 33

inputArray(24, 4) = 13

inputArray(24, 5) = 11

inputArray(24, 6) = 20

inputArray(24, 7) = 35

inputArray(25, 1) = 31

inputArray(25, 2) = 12

inputArray(25, 3) = 28

inputArray(25, 4) = 42

inputArray(25, 5) = 13

inputArray(25, 6) = 33

inputArray(25, 7) = 10

inputArray(26, 1) = 15

inputArray(26, 2) = 12

inputArray(26, 3) = 17

inputArray(26, 4) = 37

inputArray(26, 5) = 7

inputArray(26, 6) = 19

inputArray(26, 7) = 27

inputArray(27, 1) = 8

inputArray(27, 2) = 5

inputArray(27, 3) = 28

inputArray(27, 4) = 10

inputArray(27, 5) = 30

inputArray(27, 6) = 41

inputArray(27, 7) = 36

inputArray(28, 1) = 26

inputArray(28, 2) = 12

inputArray(28, 3) = 36

inputArray(28, 4) = 7

inputArray(28, 5) = 17

inputArray(28, 6) = 35

inputArray(28, 7) = 33

inputArray(29, 1) = 10

inputArray(29, 2) = 7

inputArray(29, 3) = 25

inputArray(29, 4) = 8

inputArray(29, 5) = 41

inputArray(29, 6) = 3

inputArray(29, 7) = 2

inputArray(30, 1) = 15

inputArray(30, 2) = 9

inputArray(30, 3) = 11

inputArray(30, 4) = 19

inputArray(30, 5) = 16

inputArray(30, 6) = 40

inputArray(30, 7) = 47

inputArray(31, 1) = 41

inputArray(31, 2) = 5

inputArray(31, 3) = 28

inputArray(31, 4) = 26

inputArray(31, 5) = 4

inputArray(31, 6) = 36

inputArray(31, 7) = 47

inputArray(32, 1) = 37

inputArray(32, 2) = 33

inputArray(32, 3) = 39

inputArray(32, 4) = 31

inputArray(32, 5) = 5

inputArray(32, 6) = 13

inputArray(32, 7) = 34

inputArray(33, 1) = 32

inputArray(33, 2) = 12

inputArray(33, 3) = 16

inputArray(33, 4) = 44

inputArray(33, 5) = 22

inputArray(33, 6) = 37

inputArray(33, 7) = 7

inputArray(34, 1) = 17

inputArray(34, 2) = 21

inputArray(34, 3) = 28

inputArray(34, 4) = 35

inputArray(34, 5) = 11

inputArray(34, 6) = 38

inputArray(34, 7) = 3

inputArray(35, 1) = 4

inputArray(35, 2) = 11

inputArray(35, 3) = 45

inputArray(35, 4) = 18

inputArray(35, 5) = 23

inputArray(35, 6) = 1

inputArray(35, 7) = 7

inputArray(36, 1) = 21

inputArray(36, 2) = 10

inputArray(36, 3) = 40

inputArray(36, 4) = 13

inputArray(36, 5) = 8

inputArray(36, 6) = 28

inputArray(36, 7) = 7

inputArray(37, 1) = 7

inputArray(37, 2) = 41

inputArray(37, 3) = 36

inputArray(37, 4) = 44

inputArray(37, 5) = 6

inputArray(37, 6) = 27

inputArray(37, 7) = 5

inputArray(38, 1) = 42

inputArray(38, 2) = 33

inputArray(38, 3) = 37

inputArray(38, 4) = 21

inputArray(38, 5) = 19

inputArray(38, 6) = 26

inputArray(38, 7) = 40

inputArray(39, 1) = 11

inputArray(39, 2) = 17

inputArray(39, 3) = 8

inputArray(39, 4) = 32

inputArray(39, 5) = 9

inputArray(39, 6) = 3

inputArray(39, 7) = 14

inputArray(40, 1) = 39

inputArray(40, 2) = 34

inputArray(40, 3) = 28

inputArray(40, 4) = 13

inputArray(40, 5) = 5

inputArray(40, 6) = 22

inputArray(40, 7) = 14

inputArray(41, 1) = 33

inputArray(41, 2) = 37

inputArray(41, 3) = 9

inputArray(41, 4) = 25

inputArray(41, 5) = 41

inputArray(41, 6) = 12

inputArray(41, 7) = 28

inputArray(42, 1) = 17

inputArray(42, 2) = 16

inputArray(42, 3) = 12

inputArray(42, 4) = 8

inputArray(42, 5) = 20

inputArray(42, 6) = 26

inputArray(42, 7) = 21

inputArray(43, 1) = 25

inputArray(43, 2) = 15

inputArray(43, 3) = 22

inputArray(43, 4) = 17

inputArray(43, 5) = 39

inputArray(43, 6) = 8

inputArray(43, 7) = 36

inputArray(44, 1) = 31

inputArray(44, 2) = 17

inputArray(44, 3) = 16

inputArray(44, 4) = 29

inputArray(44, 5) = 46

inputArray(44, 6) = 26

inputArray(44, 7) = 24

inputArray(45, 1) = 44

inputArray(45, 2) = 5

inputArray(45, 3) = 47

inputArray(45, 4) = 33

inputArray(45, 5) = 23

inputArray(45, 6) = 37

inputArray(45, 7) = 29

inputArray(46, 1) = 6

inputArray(46, 2) = 26

inputArray(46, 3) = 3

inputArray(46, 4) = 31

inputArray(46, 5) = 29

inputArray(46, 6) = 14

inputArray(46, 7) = 45

inputArray(47, 1) = 44

inputArray(47, 2) = 26

inputArray(47, 3) = 34

inputArray(47, 4) = 14

inputArray(47, 5) = 19

inputArray(47, 6) = 43

inputArray(47, 7) = 12

inputArray(48, 1) = 40

inputArray(48, 2) = 38

inputArray(48, 3) = 11

inputArray(48, 4) = 14

inputArray(48, 5) = 22

inputArray(48, 6) = 6

inputArray(48, 7) = 18

inputArray(49, 1) = 24

inputArray(49, 2) = 38

inputArray(49, 3) = 11

inputArray(49, 4) = 4

inputArray(49, 5) = 25

inputArray(49, 6) = 39

inputArray(49, 7) = 43

inputArray(50, 1) = 39

inputArray(50, 2) = 19

inputArray(50, 3) = 33

inputArray(50, 4) = 9

inputArray(50, 5) = 14

inputArray(50, 6) = 23

inputArray(50, 7) = 10

' A worked example of a short array: with an upper row bound of 50, rows 1 to 50 (350 cells) are
' filled and this first assignment to row 51 throws. The caller sees an exception, yet the array
' already holds those first 350 values.
inputArray(51, 1) = 18

inputArray(51, 2) = 47

inputArray(51, 3) = 44

inputArray(51, 4) = 42

inputArray(51, 5) = 26

inputArray(51, 6) = 8

inputArray(51, 7) = 32

inputArray(52, 1) = 14

inputArray(52, 2) = 5

inputArray(52, 3) = 11

inputArray(52, 4) = 18

inputArray(52, 5) = 1

inputArray(52, 6) = 17

inputArray(52, 7) = 26

inputArray(53, 1) = 7

inputArray(53, 2) = 45

inputArray(53, 3) = 4

inputArray(53, 4) = 29

inputArray(53, 5) = 46

inputArray(53, 6) = 35

inputArray(53, 7) = 8

inputArray(54, 1) = 30

inputArray(54, 2) = 7

inputArray(54, 3) = 13

inputArray(54, 4) = 2

inputArray(54, 5) = 5

inputArray(54, 6) = 33

inputArray(54, 7) = 26

inputArray(55, 1) = 43

inputArray(55, 2) = 19

inputArray(55, 3) = 16

inputArray(55, 4) = 47

inputArray(55, 5) = 44

inputArray(55, 6) = 26

inputArray(55, 7) = 21

inputArray(56, 1) = 31

inputArray(56, 2) = 7

inputArray(56, 3) = 46

inputArray(56, 4) = 33

inputArray(56, 5) = 8

inputArray(56, 6) = 32

inputArray(56, 7) = 45

inputArray(57, 1) = 39

inputArray(57, 2) = 47

inputArray(57, 3) = 22

inputArray(57, 4) = 35

inputArray(57, 5) = 41

inputArray(57, 6) = 46

inputArray(57, 7) = 27

inputArray(58, 1) = 8

inputArray(58, 2) = 43

inputArray(58, 3) = 31

inputArray(58, 4) = 17

inputArray(58, 5) = 27

inputArray(58, 6) = 36

inputArray(58, 7) = 11

inputArray(59, 1) = 38

inputArray(59, 2) = 18

inputArray(59, 3) = 25

inputArray(59, 4) = 12

inputArray(59, 5) = 22

inputArray(59, 6) = 6

inputArray(59, 7) = 35

inputArray(60, 1) = 45

inputArray(60, 2) = 8

inputArray(60, 3) = 31

inputArray(60, 4) = 35

inputArray(60, 5) = 16

inputArray(60, 6) = 7

inputArray(60, 7) = 32

' Rank matters as well as bounds. Each statement supplies exactly two indices, so a
' one-dimensional or three-dimensional array fails on the very first assignment rather than part
' way through the table.
inputArray(61, 1) = 35

inputArray(61, 2) = 26

inputArray(61, 3) = 22

inputArray(61, 4) = 25

inputArray(61, 5) = 47

inputArray(61, 6) = 15

inputArray(61, 7) = 19

inputArray(62, 1) = 36

inputArray(62, 2) = 25

inputArray(62, 3) = 8

inputArray(62, 4) = 14

inputArray(62, 5) = 27

inputArray(62, 6) = 38

inputArray(62, 7) = 44

inputArray(63, 1) = 19

inputArray(63, 2) = 13

inputArray(63, 3) = 23

inputArray(63, 4) = 40

inputArray(63, 5) = 28

inputArray(63, 6) = 35

inputArray(63, 7) = 43

inputArray(64, 1) = 20

inputArray(64, 2) = 37

inputArray(64, 3) = 13

inputArray(64, 4) = 35

inputArray(64, 5) = 4

inputArray(64, 6) = 29

inputArray(64, 7) = 34

inputArray(65, 1) = 19

inputArray(65, 2) = 12

inputArray(65, 3) = 18

inputArray(65, 4) = 2

inputArray(65, 5) = 6

inputArray(65, 6) = 31

inputArray(65, 7) = 14

inputArray(66, 1) = 39

inputArray(66, 2) = 28

inputArray(66, 3) = 24

inputArray(66, 4) = 18

inputArray(66, 5) = 21

inputArray(66, 6) = 23

inputArray(66, 7) = 6

inputArray(67, 1) = 31

inputArray(67, 2) = 13

inputArray(67, 3) = 29

inputArray(67, 4) = 16

inputArray(67, 5) = 9

inputArray(67, 6) = 32

inputArray(67, 7) = 10

inputArray(68, 1) = 7

inputArray(68, 2) = 47

inputArray(68, 3) = 24

inputArray(68, 4) = 44

inputArray(68, 5) = 16

inputArray(68, 6) = 15

inputArray(68, 7) = 22

inputArray(69, 1) = 44

inputArray(69, 2) = 5

inputArray(69, 3) = 41

inputArray(69, 4) = 24

inputArray(69, 5) = 37

inputArray(69, 6) = 15

inputArray(69, 7) = 22

inputArray(70, 1) = 13

inputArray(70, 2) = 31

inputArray(70, 3) = 36

inputArray(70, 4) = 45

inputArray(70, 5) = 34

inputArray(70, 6) = 16

inputArray(70, 7) = 40

inputArray(71, 1) = 11

inputArray(71, 2) = 28

inputArray(71, 3) = 8

inputArray(71, 4) = 42

inputArray(71, 5) = 29

inputArray(71, 6) = 25

inputArray(71, 7) = 34

inputArray(72, 1) = 38

inputArray(72, 2) = 40

inputArray(72, 3) = 17

inputArray(72, 4) = 31

inputArray(72, 5) = 11

inputArray(72, 6) = 25

inputArray(72, 7) = 5

inputArray(73, 1) = 13

inputArray(73, 2) = 28

inputArray(73, 3) = 11

inputArray(73, 4) = 12

inputArray(73, 5) = 43

inputArray(73, 6) = 26

inputArray(73, 7) = 34

inputArray(74, 1) = 6

inputArray(74, 2) = 20

inputArray(74, 3) = 36

inputArray(74, 4) = 29

inputArray(74, 5) = 4

inputArray(74, 6) = 30

inputArray(74, 7) = 27

inputArray(75, 1) = 21

inputArray(75, 2) = 35

inputArray(75, 3) = 42

inputArray(75, 4) = 10

inputArray(75, 5) = 41

inputArray(75, 6) = 7

inputArray(75, 7) = 38

' Rows are independent literal assignments. Changing one number means editing only the line with
' that row and column pair, because nothing else in the method derives from it or checks it.
inputArray(76, 1) = 33

inputArray(76, 2) = 29

inputArray(76, 3) = 27

inputArray(76, 4) = 44

inputArray(76, 5) = 6

inputArray(76, 6) = 14

inputArray(76, 7) = 24

inputArray(77, 1) = 18

inputArray(77, 2) = 47

inputArray(77, 3) = 6

inputArray(77, 4) = 34

inputArray(77, 5) = 17

inputArray(77, 6) = 14

inputArray(77, 7) = 12

inputArray(78, 1) = 43

inputArray(78, 2) = 45

inputArray(78, 3) = 4

inputArray(78, 4) = 46

inputArray(78, 5) = 10

inputArray(78, 6) = 30

inputArray(78, 7) = 27

inputArray(79, 1) = 38

inputArray(79, 2) = 42

inputArray(79, 3) = 8

inputArray(79, 4) = 15

inputArray(79, 5) = 12

inputArray(79, 6) = 1

inputArray(79, 7) = 31

inputArray(80, 1) = 24

inputArray(80, 2) = 34

inputArray(80, 3) = 22

inputArray(80, 4) = 28

inputArray(80, 5) = 19

inputArray(80, 6) = 30

inputArray(80, 7) = 36

inputArray(81, 1) = 47

inputArray(81, 2) = 4

inputArray(81, 3) = 15

inputArray(81, 4) = 38

inputArray(81, 5) = 42

inputArray(81, 6) = 17

inputArray(81, 7) = 25

inputArray(82, 1) = 26

inputArray(82, 2) = 44

inputArray(82, 3) = 5

inputArray(82, 4) = 32

inputArray(82, 5) = 46

inputArray(82, 6) = 17

inputArray(82, 7) = 38

inputArray(83, 1) = 24

inputArray(83, 2) = 5

inputArray(83, 3) = 43

inputArray(83, 4) = 45

inputArray(83, 5) = 6

inputArray(83, 6) = 21

inputArray(83, 7) = 33

inputArray(84, 1) = 38

inputArray(84, 2) = 27

inputArray(84, 3) = 12

inputArray(84, 4) = 2

inputArray(84, 5) = 18

inputArray(84, 6) = 36

inputArray(84, 7) = 15

inputArray(85, 1) = 44

inputArray(85, 2) = 3

inputArray(85, 3) = 41

inputArray(85, 4) = 47

inputArray(85, 5) = 13

inputArray(85, 6) = 45

inputArray(85, 7) = 9

inputArray(86, 1) = 3

inputArray(86, 2) = 41

inputArray(86, 3) = 7

inputArray(86, 4) = 28

inputArray(86, 5) = 8

inputArray(86, 6) = 33

inputArray(86, 7) = 46

inputArray(87, 1) = 33

inputArray(87, 2) = 7

inputArray(87, 3) = 26

inputArray(87, 4) = 18

inputArray(87, 5) = 31

inputArray(87, 6) = 36

inputArray(87, 7) = 6

inputArray(88, 1) = 23

inputArray(88, 2) = 6

inputArray(88, 3) = 17

inputArray(88, 4) = 39

inputArray(88, 5) = 36

inputArray(88, 6) = 33

inputArray(88, 7) = 9

inputArray(89, 1) = 37

inputArray(89, 2) = 16

inputArray(89, 3) = 30

inputArray(89, 4) = 27

inputArray(89, 5) = 41

inputArray(89, 6) = 1

inputArray(89, 7) = 42

inputArray(90, 1) = 7

inputArray(90, 2) = 23

inputArray(90, 3) = 15

inputArray(90, 4) = 32

inputArray(90, 5) = 25

inputArray(90, 6) = 34

inputArray(90, 7) = 6

inputArray(91, 1) = 30

inputArray(91, 2) = 42

inputArray(91, 3) = 44

inputArray(91, 4) = 46

inputArray(91, 5) = 19

inputArray(91, 6) = 2

inputArray(91, 7) = 33

inputArray(92, 1) = 14

inputArray(92, 2) = 41

inputArray(92, 3) = 44

inputArray(92, 4) = 28

inputArray(92, 5) = 17

inputArray(92, 6) = 15

inputArray(92, 7) = 35

inputArray(93, 1) = 29

inputArray(93, 2) = 13

inputArray(93, 3) = 42

inputArray(93, 4) = 3

inputArray(93, 5) = 35

inputArray(93, 6) = 20

inputArray(93, 7) = 23

inputArray(94, 1) = 30

inputArray(94, 2) = 36

inputArray(94, 3) = 2

inputArray(94, 4) = 42

inputArray(94, 5) = 8

inputArray(94, 6) = 33

inputArray(94, 7) = 34

inputArray(95, 1) = 42

inputArray(95, 2) = 1

inputArray(95, 3) = 32

inputArray(95, 4) = 37

inputArray(95, 5) = 31

inputArray(95, 6) = 30

inputArray(95, 7) = 17

inputArray(96, 1) = 30

inputArray(96, 2) = 20

inputArray(96, 3) = 6

inputArray(96, 4) = 21

inputArray(96, 5) = 35

inputArray(96, 6) = 9

inputArray(96, 7) = 13

inputArray(97, 1) = 18

inputArray(97, 2) = 28

inputArray(97, 3) = 10

inputArray(97, 4) = 38

inputArray(97, 5) = 5

inputArray(97, 6) = 9

inputArray(97, 7) = 4

inputArray(98, 1) = 27

inputArray(98, 2) = 25

inputArray(98, 3) = 19

inputArray(98, 4) = 47

inputArray(98, 5) = 5

inputArray(98, 6) = 9

inputArray(98, 7) = 44

inputArray(99, 1) = 27

inputArray(99, 2) = 45

inputArray(99, 3) = 21

inputArray(99, 4) = 15

inputArray(99, 5) = 40

inputArray(99, 6) = 13

inputArray(99, 7) = 46

' From here on, the first dimension must reach at least 100. An array declared as Dim a(99, 7) has
' upper row bound 99, so it fails at this line after 99 × 7 = 693 cells.
inputArray(100, 1) = 2

inputArray(100, 2) = 17

inputArray(100, 3) = 29

inputArray(100, 4) = 7

inputArray(100, 5) = 8

inputArray(100, 6) = 9

inputArray(100, 7) = 24

inputArray(101, 1) = 47

inputArray(101, 2) = 7

inputArray(101, 3) = 28

inputArray(101, 4) = 6

inputArray(101, 5) = 23

inputArray(101, 6) = 45

inputArray(101, 7) = 30

inputArray(102, 1) = 17

inputArray(102, 2) = 15

inputArray(102, 3) = 8

inputArray(102, 4) = 33

inputArray(102, 5) = 14

inputArray(102, 6) = 39

inputArray(102, 7) = 6

inputArray(103, 1) = 40

inputArray(103, 2) = 39

inputArray(103, 3) = 33

inputArray(103, 4) = 47

inputArray(103, 5) = 31

inputArray(103, 6) = 24

inputArray(103, 7) = 3

' The same value can recur in one column across nearby rows: 9 sits in column 6 of rows 96, 97,
' 98, 100 and 104. Per-column tallies over the table are therefore not spread evenly.
inputArray(104, 1) = 1

inputArray(104, 2) = 31

inputArray(104, 3) = 20

inputArray(104, 4) = 3

inputArray(104, 5) = 5

inputArray(104, 6) = 9

inputArray(104, 7) = 15

inputArray(105, 1) = 3

inputArray(105, 2) = 21

inputArray(105, 3) = 15

inputArray(105, 4) = 14

inputArray(105, 5) = 31

inputArray(105, 6) = 23

inputArray(105, 7) = 38

inputArray(106, 1) = 4

inputArray(106, 2) = 47

inputArray(106, 3) = 16

inputArray(106, 4) = 46

inputArray(106, 5) = 39

inputArray(106, 6) = 19

inputArray(106, 7) = 38

inputArray(107, 1) = 26

inputArray(107, 2) = 45

inputArray(107, 3) = 9

inputArray(107, 4) = 46

inputArray(107, 5) = 43

inputArray(107, 6) = 1

inputArray(107, 7) = 38

inputArray(108, 1) = 31

inputArray(108, 2) = 12

inputArray(108, 3) = 24

inputArray(108, 4) = 41

inputArray(108, 5) = 32

inputArray(108, 6) = 30

inputArray(108, 7) = 28

inputArray(109, 1) = 26

inputArray(109, 2) = 40

inputArray(109, 3) = 14

inputArray(109, 4) = 29

inputArray(109, 5) = 10

inputArray(109, 6) = 16

inputArray(109, 7) = 21

' Row 110 is the last row, so an array created with New Integer(109, 7), whose rows end at 109,
' fills 109 × 7 = 763 cells and then throws at this assignment.
inputArray(110, 1) = 44

inputArray(110, 2) = 43

inputArray(110, 3) = 19

inputArray(110, 4) = 38

inputArray(110, 5) = 20

inputArray(110, 6) = 28

' After this final assignment, cells (1..110, 1..7), 770 in all, hold the table. Rows above 110
' and columns above 7, if the array has them, keep their previous contents. A caller reusing a
' larger array must clear those cells itself to avoid stale values next to the table.
inputArray(110, 7) = 35

    End Sub
End Class
