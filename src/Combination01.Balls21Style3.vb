Partial Public Class Combination01
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Frm1.ResultGenArray with a fixed 77-row wheel over Frm1.Result(1) to Frm1.Result(21).
    ''' Which index goes into which cell never depends on the picked values, only on their positions
    ''' in Result. The tickets argument only sizes the array: with tickets = 77 the upper bounds
    ''' become (78, 7), so rows 1 to 77 are filled and rows 0 and 78 keep the element type's
    ''' default. A tickets value below 76 leaves the upper row bound under 77, and a later row
    ''' throws IndexOutOfRangeException part way through. The ReDim has already thrown away the
    ''' previous table by then, so only the rows before the failing one exist afterwards. A Result
    ''' that is Nothing, or whose upper bound is under 21, also fails after the ReDim and leaves a
    ''' partly filled table.
    ''' </summary>
    Public Sub showText21_3(ByVal tickets As Short)
        ' position 1-3 fix, position 4,5 allowed
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        'position 1-4 fix     
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' Only columns 1 to 6 of a row are written, so column 0 and column 7 stay at their default
        ' and a ticket's six numbers sit in columns 1 to 6. Rows 1 to 21 all start with Result(1)
        ' and no later row contains it, so the first pick is on exactly 21 of the 77 tickets.
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        ' A ticket is read straight across its row, column 1 to column 6, and each cell takes the
        ' Result element at the index written in that assignment. As a worked case, if Result(k)
        ' held k + 10 for every k from 1 to 21, row 1 would read 11, 12, 13, 18, 19 and 28,
        ' because its indexes are 1, 2, 3, 8, 9 and 18.
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(9)
        ' In every row the six Result indexes rise strictly from column 1 to column 6. If
        ' Result(1) to Result(21) are distinct and ascending, each ticket comes out distinct and
        ' ascending too. Nothing here checks that, and a pick entered twice in Result yields
        ' tickets that carry the same number twice.
        Frm1.ResultGenArray(1, 6) = Frm1.Result(18)

        'position 1-4 =1, 5,6 =2,3, 4
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        ' Rows 1 to 5 are the only rows that hold both Result(1) and Result(2), so that pair
        ' shares exactly 5 tickets. Editing the second column of these rows changes that count.
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        ' Row 2 shares three indexes with row 1: 1, 2 and 18. Row 3 shares only 1 and 2 with each
        ' of them, so the overlap between two tickets varies from row to row.
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(18)

        'position 1-4 = 2, 5,6 = 2,3,   4
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        ' In rows 1 to 5 the four indexes after 1 and 2 are {3, 8, 9, 18}, {4, 5, 11, 18}, {6, 7,
        ' 13, 19}, {10, 12, 15, 21} and {14, 16, 17, 20}. Together they hold every index from 3 to
        ' 21, and only 18 is used twice. So once row 5 is written, every pick from Result(3) to
        ' Result(21) shares a ticket with both Result(1) and Result(2). Replacing any of these
        ' twenty cells, other than one of the two 18s, loses that pick's match with the pair.
        Frm1.ResultGenArray(3, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(19)

        'position 1-4 = 3, 5,6 = 2,3,   4
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        ' Row 4 is the first ticket to read Result(21), the highest index used. Result(21) ends up
        ' on 21 tickets: rows 4, 8, 13, 16 and 18 among the rows led by Result(1), and then rows
        ' 22, 31, 33, 34, 43, 45, 50, 52, 57, 59, 65, 69, 71, 72, 76 and 77.
        Frm1.ResultGenArray(4, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(21)

        'position 1-4 = 4, 5,6 = 2,3,   4
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(2)
        ' Row 5 is the first ticket to read Result(20). From row 22 on, Result(2) sits in column
        ' 1, so column 2 holds Result(2) only in these first five rows.
        Frm1.ResultGenArray(5, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(20)

        'position 1-4 = 1, 5,6 = 3,4,   5
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        ' Rows 6 to 21 keep Result(1) but drop Result(2): their second index is 3 or more.
        Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        ' Rows 1 and 6 to 10 are the six tickets that hold both Result(1) and Result(3). Their
        ' other four indexes are {2, 8, 9, 18}, {4, 6, 10, 17}, {5, 12, 19, 20}, {7, 11, 16, 21},
        ' {7, 12, 17, 18} and {13, 14, 15, 18}. Between them these reach every index from 2 to 21
        ' except 3, so any third pick lands on some ticket together with Result(1) and Result(3).
        Frm1.ResultGenArray(6, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(17)

        'position 1-4 =1, 5,6 = 3,5,   4
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(20)

        'position 1-4 =1 , 5,6 = 3,6,   4
        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(3)
        ' Rows 8 and 9 are the only two rows whose first three indexes match: 1, 3 and 7. They
        ' split at column 4, with 11 against 12, and share no index after that.
        Frm1.ResultGenArray(8, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(21)

        'position 1-4 = 1, 5,6 = 3,7
        '                         or 1,3,4, 8 
        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        ' Compared column by column, the index lists of all 77 rows are in strictly ascending
        ' order, so no two tickets carry the same six indexes. This method does not depend on that
        ' order; it holds only because the rows are written that way. A row that breaks the order
        ' can no longer be checked for duplicates by comparing it with its neighbours alone.
        Frm1.ResultGenArray(9, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(18)

        'position 1-4 = 1, 5,6 = 3,8,   4
        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(18)

        'position 1-4 = 1, 5,6 = 4,7,   4
        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        ' Rows 2, 6, 11, 12 and 13 hold both Result(1) and Result(4). Their remaining indexes are
        ' {2, 5, 11, 18}, {3, 6, 10, 17}, {7, 8, 15, 20}, {9, 12, 13, 16} and {14, 18, 19, 21},
        ' which cover every index from 2 to 21 apart from 4, with 18 used twice.
        Frm1.ResultGenArray(11, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(20)

        'position 1-4 = 1, 5,6 = 4, 9,   4
        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(16)

        'position 1-4 = 1, 5,6 = 4, 14,   4
        Frm1.ResultGenArray(13, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(21)

        'position 1-4 = 1, 5,6 = 5, 6,   4
        Frm1.ResultGenArray(14, 1) = Frm1.Result(1)
        ' Rows 2, 7, 14, 15 and 16 are the five tickets with both Result(1) and Result(5). Their
        ' other indexes are {2, 4, 11, 18}, {3, 12, 19, 20}, {6, 15, 16, 18}, {7, 9, 10, 14} and
        ' {8, 13, 17, 21}, which again reach every index from 2 to 21 except 5.
        Frm1.ResultGenArray(14, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(18)

        'position 1-4 = 1, 5,6 = 5, 9,   4
        Frm1.ResultGenArray(15, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(14)


        'position 1-4 = 1, 5,6 = 5, 13,   4
        Frm1.ResultGenArray(16, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(21)

        'position 1-4 = 1, 5,6 = 6, 8,   4
        Frm1.ResultGenArray(17, 1) = Frm1.Result(1)
        ' Result(1) and Result(6) meet in rows 3, 6, 14, 17 and 18. The other indexes there are
        ' {2, 7, 13, 19}, {3, 4, 10, 17}, {5, 15, 16, 18}, {8, 11, 12, 14} and {9, 18, 20, 21},
        ' which cover every index from 2 to 21 except 6. Rows 17 and 18 have no index in common
        ' after their first two.
        Frm1.ResultGenArray(17, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(14)

        'position 1-4 = 1, 5,6 = 6, 18,   4
        Frm1.ResultGenArray(18, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(21)

        'position 1-4 = 1, 5,6 = 8, 10,   4
        Frm1.ResultGenArray(19, 1) = Frm1.Result(1)
        ' Rows 19 to 21 are the only Result(1) tickets whose second index is above 6. In rows 1 to
        ' 18 the second index stays between 2 and 6.
        Frm1.ResultGenArray(19, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(18)
        ' Among the five cells after Result(1) in rows 1 to 21, Result(18) fills 9 and Result(3)
        ' fills 6. Each of the other 18 picks from Result(2) to Result(21) fills 5. That gives 9 +
        ' 6 + 18 × 5 = 105, which is 21 rows times 5 cells.
        Frm1.ResultGenArray(19, 6) = Frm1.Result(19)

        'position 1-4 =1, 5,6 = 9, 11,   4
        Frm1.ResultGenArray(20, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(19)

        'position 1-4 = 1, 5,6 = 10, 11, 4
        Frm1.ResultGenArray(21, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(20)

        'position 1-4 = 2,3,4 5,6 = 2,5,   1
        Frm1.ResultGenArray(22, 1) = Frm1.Result(2)
        ' Rows 1 and 22 to 26 are the six tickets with both Result(2) and Result(3). In rows 22 to
        ' 25 the last four indexes are {4, 13, 20, 21}, {5, 7, 15, 17}, {6, 12, 16, 18} and {10,
        ' 11, 14, 19}. These sets do not overlap and cover 16 picks, and row 1 adds 1, 8 and 9. So
        ' every other pick shares a ticket with this pair, and row 26 only repeats indexes already
        ' covered.
        Frm1.ResultGenArray(22, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(21)

        'position 1-4 =2,3 ,4 , 5,6 = 2,7,   1
        Frm1.ResultGenArray(23, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(17)

        'position 1-4 = 2,3,4 5,6 = 2,8,   1
        Frm1.ResultGenArray(24, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(18)

        'position 1-4 = 2,3,4 5,6 = 2, 11,   1
        Frm1.ResultGenArray(25, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(19)

        'position 1-4 = 2,3 ,4  ,5,6 = 2,16, 1
        Frm1.ResultGenArray(26, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(20)

        'position 1-4 = 2,3,4 5,6 = 3, 7,   1
        Frm1.ResultGenArray(27, 1) = Frm1.Result(2)
        ' Result(2) and Result(4) meet in rows 2, 22, 27, 28 and 29. The other indexes there are
        ' {1, 5, 11, 18}, {3, 13, 20, 21}, {6, 9, 14, 15}, {7, 10, 16, 18} and {8, 12, 17, 19},
        ' which cover every index from 1 to 21 except 2 and 4.
        Frm1.ResultGenArray(27, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(15)

        'position 1-4 = 2,3,4 5,6 = 3, 10,   1
        Frm1.ResultGenArray(28, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(18)

        'position 1-4 = 2,3,4 5,6 = 3,12 1
        Frm1.ResultGenArray(29, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(19)

        'position 1-4 = 2,3,4 5,6 = 4, 5    1
        Frm1.ResultGenArray(30, 1) = Frm1.Result(2)
        ' Result(2) and Result(5) meet in rows 2, 23, 30, 31 and 32. Their other indexes are {1,
        ' 4, 11, 18}, {3, 7, 15, 17}, {6, 8, 10, 20}, {9, 16, 19, 21} and {12, 13, 14, 18}, which
        ' reach every index except 2 and 5.
        Frm1.ResultGenArray(30, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(20)

        'position 1-4 = 2,3,4 5,6 = 4, 14,   1
        Frm1.ResultGenArray(31, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(21)

        'position 1-4 = 2,3,4 5,6 = 4, 19 ,  1
        Frm1.ResultGenArray(32, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(32, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(32, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(18)

        'position 1-4 = 2,3,4 5,6 = 6, 7   ,1
        Frm1.ResultGenArray(33, 1) = Frm1.Result(2)
        ' Among rows 22 to 37, only row 33 has 6 as its second index. Rows 3, 24, 27, 30 and 33
        ' are the five that hold both Result(2) and Result(6). Their other indexes are {1, 7, 13,
        ' 19}, {3, 12, 16, 18}, {4, 9, 14, 15}, {5, 8, 10, 20} and {11, 17, 18, 21}, which cover
        ' every index except 2 and 6.
        Frm1.ResultGenArray(33, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(33, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(33, 6) = Frm1.Result(21)

        'position 1-4 = 2,3,4 5,6 = 7, 8    1
        Frm1.ResultGenArray(34, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(34, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(34, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(21)

        'position 1-4 = 2,3,4 5,6 = 7,   9 ,1
        Frm1.ResultGenArray(35, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(35, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(35, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(35, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(35, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(35, 6) = Frm1.Result(20)

        'position 1-4 = 2,3,4 5,6 = 8,  10,  1
        Frm1.ResultGenArray(36, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(36, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(36, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(36, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(36, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(36, 6) = Frm1.Result(16)

        'position 1-4 = 2,3,4 5,6 = 9,  10   ,1
        Frm1.ResultGenArray(37, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(37, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(37, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(37, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(37, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(37, 6) = Frm1.Result(18)

        'position 1-4 = 3, 4, 5,6 = 2,4,5,  1
        Frm1.ResultGenArray(38, 1) = Frm1.Result(3)
        ' Rows 6, 22 and 38 to 41 are the six tickets with both Result(3) and Result(4). Their
        ' other indexes are {1, 6, 10, 17}, {2, 13, 20, 21}, {5, 8, 14, 16}, {6, 8, 13, 18}, {7,
        ' 9, 18, 19} and {11, 12, 15, 18}, which together reach every index except 3 and 4.
        Frm1.ResultGenArray(38, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(38, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(38, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(38, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(38, 6) = Frm1.Result(16)

        'position 1-4 = 3, 4, 5,6 = 2,4,6,  1
        Frm1.ResultGenArray(39, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(39, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(39, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(39, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(39, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(39, 6) = Frm1.Result(18)

        'position 1-4 = 3, 4, 5,6 = 2,4,7,  1
        Frm1.ResultGenArray(40, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(40, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(40, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(40, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(40, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(40, 6) = Frm1.Result(19)

        'position 1-4 = 3, 4, 5,6 = 2, 4,11,  1
        Frm1.ResultGenArray(41, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(41, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(41, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(41, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(41, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(41, 6) = Frm1.Result(18)

        'position 1-4 = 3, 4, 5,6 = 2, 5, 6   1
        Frm1.ResultGenArray(42, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(42, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(42, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(42, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(42, 5) = Frm1.Result(11)
        ' Because indexes rise along each row, column 6 carries the row's highest index. The 13
        ' here, also found in row 46, is the lowest such value in the table, and 64 of the 77 rows
        ' end at index 18 or above.
        Frm1.ResultGenArray(42, 6) = Frm1.Result(13)

        'position 1-4 = 3, 4, 5,6 = 2, 5,10,   1
        Frm1.ResultGenArray(43, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(43, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(43, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(43, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(43, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(43, 6) = Frm1.Result(21)

        'position 1-4 = 3, 4, 5,6 = 2, 6, 7 , 1
        Frm1.ResultGenArray(44, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(44, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(44, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(44, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(44, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(44, 6) = Frm1.Result(20)

        'position 1-4 = 3, 4, 5,6 = 2, 6, 8 , 1 
        Frm1.ResultGenArray(45, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(45, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(45, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(45, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(45, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(45, 6) = Frm1.Result(21)

        'position 1-4 = 3, 4, 5,6 = 2, 7, 8    1
        Frm1.ResultGenArray(46, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(46, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(46, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(46, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(46, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(46, 6) = Frm1.Result(13)

        'position 1-4 = 3, 4, 5,6 = 2, 8, 11 , 1
        Frm1.ResultGenArray(47, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(47, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(47, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(47, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(47, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(47, 6) = Frm1.Result(20)

        'position 1-4 = 3, 4, 5,6 = 2,9,10, 1 
        Frm1.ResultGenArray(48, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(48, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(48, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(48, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(48, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(48, 6) = Frm1.Result(20)

        'position 1-4 = 3, 4, 5,6 = 2, 9  11
        Frm1.ResultGenArray(49, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(49, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(49, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(49, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(49, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(49, 6) = Frm1.Result(18)

        'position 1-4 = 3, 4, 5,6 = 2, 9  12
        Frm1.ResultGenArray(50, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(50, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(50, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(50, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(50, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(50, 6) = Frm1.Result(21)

        'position 1-4 = 4, 5,6, = 2, 13 16 17 18 19
        Frm1.ResultGenArray(51, 1) = Frm1.Result(3)
        ' Row 51 still begins with Result(3) and closes rows 38 to 51, the 14 tickets led by it.
        ' With row 1, rows 6 to 10 and rows 22 to 26, that puts Result(3) on 25 tickets, four more
        ' than Result(1) or Result(2).
        Frm1.ResultGenArray(51, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(51, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(51, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(51, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(51, 6) = Frm1.Result(19)

        'position 1-4 = 4, 5,6, = 4, 5, 6, 7, 12, 21
        Frm1.ResultGenArray(52, 1) = Frm1.Result(4)
        ' Rows 52 to 59 are the eight tickets led by Result(4). With rows 2, 6, 11, 12, 13, 22,
        ' 27, 28, 29 and 38 to 41, Result(4) is on 21 tickets in all. Result(4) and Result(5) meet
        ' in rows 2, 38, 52, 53 and 54. The other indexes there are {1, 2, 11, 18}, {3, 8, 14,
        ' 16}, {6, 7, 12, 21}, {9, 17, 18, 20} and {10, 13, 15, 19}, which cover every index
        ' except 4 and 5.
        Frm1.ResultGenArray(52, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(52, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(52, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(52, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(52, 6) = Frm1.Result(21)

        'position 1,2,3, 5, 6   = 4, 5,9,17,18,20
        Frm1.ResultGenArray(53, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(53, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(53, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(53, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(53, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(53, 6) = Frm1.Result(20)

        'position 1,2,3, 5, 6   = 4, 5,10,13,15,19
        Frm1.ResultGenArray(54, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(54, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(54, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(54, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(54, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(54, 6) = Frm1.Result(19)

        'position 1,2,3, 5, 6   = 4, 6,11,16,19,20
        Frm1.ResultGenArray(55, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(55, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(55, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(55, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(55, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(55, 6) = Frm1.Result(20)

        'position 1,2,3, 5, 6   = 4, 7,11,13,14,17
        Frm1.ResultGenArray(56, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(56, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(56, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(56, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(56, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(56, 6) = Frm1.Result(17)

        'position 1,2,3, 5, 6   = 4, 8, 9,10,11,21
        Frm1.ResultGenArray(57, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(57, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(57, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(57, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(57, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(57, 6) = Frm1.Result(21)

        'position 1,2,3, 5, 6   = 4,10,12,14,18,20
        Frm1.ResultGenArray(58, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(58, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(58, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(58, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(58, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(58, 6) = Frm1.Result(20)

        'position 1,2,3, 5, 6   = 4,15,16,17,18,21
        Frm1.ResultGenArray(59, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(59, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(59, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(59, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(59, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(59, 6) = Frm1.Result(21)

        'position 1,2,3, 5, 6   = 5, 6,14,17,18,19
        Frm1.ResultGenArray(60, 1) = Frm1.Result(5)
        ' Rows 60 to 65 are the six tickets led by Result(5). Added to rows 2, 7, 14, 15, 16, 23,
        ' 30, 31, 32, 38, 42, 43, 52, 53 and 54, that places Result(5) on 21 tickets.
        Frm1.ResultGenArray(60, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(60, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(60, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(60, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(60, 6) = Frm1.Result(19)

        'position 1,2,3, 5, 6   = 5, 7, 8,11,18,19
        Frm1.ResultGenArray(61, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(61, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(61, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(61, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(61, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(61, 6) = Frm1.Result(19)

        'position 1,2,3, 5, 6   = 5, 7,13,16,18,20
        Frm1.ResultGenArray(62, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(62, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(62, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(62, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(62, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(62, 6) = Frm1.Result(20)

        'position 1,2,3, 5, 6   = 5, 8, 9,12,15,18
        Frm1.ResultGenArray(63, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(63, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(63, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(63, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(63, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(63, 6) = Frm1.Result(18)

        'position 1,2,3, 5, 6   = 5,10,11,12,16,17
        Frm1.ResultGenArray(64, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(64, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(64, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(64, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(64, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(64, 6) = Frm1.Result(17)


        'position 1,2,3, 5, 6   = 5,11,14,15,20,21
        Frm1.ResultGenArray(65, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(65, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(65, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(65, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(65, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(65, 6) = Frm1.Result(21)

        ' Rows 66 to 70 all start with Result(6). Each row is written on its own, so moving a row
        ' only changes its ticket index, not which picks it combines.
        Frm1.ResultGenArray(66, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(66, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(66, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(66, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(66, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(66, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(67, 1) = Frm1.Result(6)
        ' Rows 3, 44, 52, 66 and 67 are the five tickets holding both Result(6) and Result(7).
        ' Their other indexes are {1, 2, 13, 19}, {3, 14, 18, 20}, {4, 5, 12, 21}, {8, 9, 16, 17}
        ' and {10, 11, 15, 18}, which reach every index except 6 and 7.
        Frm1.ResultGenArray(67, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(67, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(67, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(67, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(67, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(68, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(68, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(68, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(68, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(68, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(68, 6) = Frm1.Result(19)

        'position 1,2,3, 5, 6   = 6,10,13,14,16,21
        Frm1.ResultGenArray(69, 1) = Frm1.Result(6)
        ' Result(6) leads rows 66 to 70. It also sits in rows 3, 6, 14, 17, 18, 24, 27, 30, 33,
        ' 39, 42, 44, 45, 52, 55 and 60, which makes 21 tickets.
        Frm1.ResultGenArray(69, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(69, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(69, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(69, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(69, 6) = Frm1.Result(21)

        'position 1,2,3, 5, 6   = 6,12,13,15,17,20
        Frm1.ResultGenArray(70, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(70, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(70, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(70, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(70, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(70, 6) = Frm1.Result(20)

        'position 1,2,3, 5, 6   = 7, 9,13,15,18,21
        Frm1.ResultGenArray(71, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(71, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(71, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(71, 4) = Frm1.Result(15)
        ' This row is one of 37 tickets carrying Result(18): 9 in rows 1 to 21, 7 in rows 22 to
        ' 37, 8 in rows 38 to 51, 7 in rows 52 to 65 and 6 in rows 66 to 77. By comparison,
        ' Result(1), Result(2), Result(4), Result(5), Result(6) and Result(21) are on 21 tickets
        ' each, and Result(3) is on 25.
        Frm1.ResultGenArray(71, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(71, 6) = Frm1.Result(21)

        ' This row follows the same rule as the rest: six distinct Result indexes, in ascending
        ' order, no index above 21.
        Frm1.ResultGenArray(72, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(72, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(72, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(72, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(72, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(72, 6) = Frm1.Result(21)

        'position 1,2,3, 5, 6   = 7,12,14,15,16,19
        Frm1.ResultGenArray(73, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(73, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(73, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(73, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(73, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(73, 6) = Frm1.Result(19)

        'position 1,2,3, 5, 6   = 8, 9,13,14,19,20
        Frm1.ResultGenArray(74, 1) = Frm1.Result(8)
        ' Rows 71 to 73 are led by Result(7) and rows 74 to 76 by Result(8). No row is led by
        ' Result(9) or Result(10), so the last row jumps straight to Result(11).
        Frm1.ResultGenArray(74, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(74, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(74, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(74, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(74, 6) = Frm1.Result(20)

        'position 1,2,3, 5, 6   = 8,10,14,15,17,18 
        Frm1.ResultGenArray(75, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(75, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(75, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(75, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(75, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(75, 6) = Frm1.Result(18)

        'position 1,2,3, 5, 6   = 8,12,16,18,20,21
        Frm1.ResultGenArray(76, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(76, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(76, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(76, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(76, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(76, 6) = Frm1.Result(21)

        'position 1,2,3, 5, 6   = 11,12,13,18,19,21
        Frm1.ResultGenArray(77, 1) = Frm1.Result(11)
        ' The table has 77 rows of 6 cells, 462 cells in all, which averages 22 per pick over 21
        ' picks. Result(1) and Result(2) take 21 each, so the other 19 picks share 420 cells,
        ' about 22.1 each.
        Frm1.ResultGenArray(77, 2) = Frm1.Result(12)
        ' Row 77 is the only ticket whose first index is above 8, and its 11 is the highest
        ' first-column index in the table.
        Frm1.ResultGenArray(77, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(77, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(77, 5) = Frm1.Result(19)
        ' This is the last write, so row 77 is the highest row index used. A tickets value of 76
        ' or more keeps every write inside the ReDim bounds.
        Frm1.ResultGenArray(77, 6) = Frm1.Result(21)
    End Sub

End Class
'                     ** End Combination 21: 77 Tickets**
