Partial Public Class Combination03
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fills the shared table Frm1.ResultGenArray with 109 fixed tickets of six numbers each. Every
    ''' number is taken by position from Frm1.Result, so ticket contents depend only on the order of
    ''' the player's list, never on the numbers themselves. The tickets argument only sizes the
    ''' table. The rows filled are always 1 to 109, whatever value is passed in.
    ''' </summary>
    Public Sub showText29_3(ByVal tickets As Int16)
        ' ReDim without Preserve throws away whatever the table held before, including tickets
        ' written by any earlier call. Every element starts again at its type's default. The code
        ' below never writes row 0, column 0 or column 7, and never writes any row above 109, so
        ' those keep the default. Row 109 is the highest row written, so tickets must be at least
        ' 108. With a smaller value, the first assignment past the new upper bound throws
        ' IndexOutOfRangeException. The table is then left cleared and only partly filled.
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '當tickets = 12時 ReDim ResultGenArray(13, 7)，也就是ResultGenArray [0 To 13, 0 To 7]
        '上面程式的意思是
        '定義矩陣變數ResultGenArray，其中第一維有0到tickets + 1張，第二維有0到7

        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' Columns 1 to 6 of each row hold one ticket. Within every row the positions rise
        ' strictly, so no position is used twice in a ticket, and a row comes out in ascending
        ' order whenever Result is sorted ascending. Example for ticket 1: if Result(1)=5,
        ' Result(2)=8, Result(3)=12, Result(11)=30, Result(19)=41 and Result(29)=49, row 1 reads
        ' 5, 8, 12, 30, 41, 49. No value from Result is checked here. A duplicate or empty entry
        ' in Result goes straight into every ticket that uses its position.
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        ' Columns 1 to 3 of ticket 1 take positions 1, 2 and 3 in an unbroken run. No other ticket
        ' starts with that run, because tickets 2 to 5 also start with positions 1 and 2 but move
        ' on to position 5 or higher in column 3.
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        ' If Result has an upper bound below 11, the first read past its end is this one and the
        ' call fails here. With a bound from 11 to 18 it fails on the next line. Only a bound from
        ' 19 to 28 lets the call run as far as the read of position 29.
        Frm1.ResultGenArray(1, 4) = Frm1.Result(11)
        ' Assigning a new value to an entry of Result later does not change this table. The
        ' tickets only match the player's list again after this method runs once more, and that
        ' call clears and refills every row.
        Frm1.ResultGenArray(1, 5) = Frm1.Result(19)
        ' Position 29 is the highest index read from Result, and ticket 1 already reads it. Result
        ' therefore needs an upper bound of at least 29. If it is shorter, the call fails here,
        ' right after the ReDim above has cleared the table. Result(0) is never read, so the
        ' player's list is expected in positions 1 to 29.
        Frm1.ResultGenArray(1, 6) = Frm1.Result(29)

        ' The rows are in lexicographic order of their position lists: first by the first
        ' position, then by the second, and so on. Tickets 1 to 21 all begin with position 1.
        ' Keeping that order when editing makes a repeated ticket show up next to its twin.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        ' To check the table by eye, fill Result(i) with i for i from 1 to 29. Each row then shows
        ' its own position list, so ticket 2 reads 1, 2, 5, 14, 23, 25. A mistyped index then
        ' stands out directly, in place of a wrong number that looks plausible.
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(25)

        ' Ticket 3 shares positions 1, 2 and 23 with ticket 2. Tickets 4 and 5 also contain
        ' position 23, so the entry at position 23 appears together with the first two entries in
        ' four tickets in a row.
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(23)

        ' Ticket 4 overlaps ticket 1 in positions 1, 2 and 29, and tickets 3 and 5 in positions 1,
        ' 2 and 23. Two tickets sharing three entries is therefore common here and does not by
        ' itself point to a slip in the indexes.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(29)

        ' Ticket 5 is the last row that starts with positions 1 and 2. Across tickets 1 to 5 the
        ' third position rises 3, 5, 10, 13, 17, which is what keeps this run in lexicographic
        ' order.
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(24)

        ' Tickets 6 to 13 start with positions 1 and 3. Across all rows led by position 1, column
        ' 2 only takes positions 2, 3, 4, 6, 7 or 9. Positions 5 and 8 never come directly after
        ' position 1.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(23)

        ' Ticket 7 shares positions 1, 3 and 19 with ticket 6. Tickets 1, 10 and 13 hold that same
        ' trio too, so five tickets draw on the entries at positions 1, 3 and 19 together.
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(3)
        ' When Result is not sorted, rows lose their ascending order. For example, with
        ' Result(8)=40 and Result(9)=7, ticket 9 reads 40 in column 3 and 7 in column 4. Any step
        ' that expects rising rows therefore depends on Result being sorted before this call.
        Frm1.ResultGenArray(9, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(20)

        ' Ticket 11 shares only positions 1 and 3 with ticket 10. Neighbouring rows can overlap in
        ' nothing beyond their leading positions, so adjacency in the table says little about how
        ' alike two tickets are.
        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(13, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(25)

        ' Tickets 14 to 16 are the only rows that start with positions 1 and 4, and position 11
        ' appears in all three of them. Ticket 14 also holds positions 5, 18 and 20, a trio that
        ' recurs in several later tickets.
        Frm1.ResultGenArray(14, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(15, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(16, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(24)

        ' Tickets 17 and 18 share positions 1, 6 and 9. Further on, tickets 19 and 20 share
        ' positions 1, 7 and 29.
        Frm1.ResultGenArray(17, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(18, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(19, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(20, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(29)

        ' Ticket 21 is the last row that contains position 1, because every later row starts above
        ' position 1 and its columns rise. The entry at Result(1) therefore feeds exactly tickets
        ' 1 to 21, and changing it alters those 21 rows only.
        Frm1.ResultGenArray(21, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(28)

        ' Tickets 22 to 37, sixteen rows, begin with position 2 and never use position 1 again.
        ' Tickets 23 and 24 share positions 2, 3 and 7 and differ only in the last three.
        Frm1.ResultGenArray(22, 1) = Frm1.Result(2)
        ' Position 2 appears in tickets 1 to 5 and in this group of sixteen. Result(2) therefore
        ' feeds 21 tickets, the same count as Result(1).
        Frm1.ResultGenArray(22, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(23, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(25)

        ' Tickets 22 to 24 are the only rows that start with positions 2 and 3. All three also
        ' contain position 7.
        Frm1.ResultGenArray(24, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(24)

        ' Tickets 25 to 30 start with positions 2 and 4. Tickets 25, 28 and 30 all contain
        ' positions 2, 4 and 13, and tickets 26 and 27 share positions 2, 4 and 21.
        Frm1.ResultGenArray(25, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(26, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(27, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(28, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(29, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(30, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(30, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(25)

        ' From ticket 31 to ticket 37, column 2 moves past position 4 and reads 6, 6, 7, 7, 8, 8,
        ' 11 down the rows. This is how the lexicographic order continues within the group led by
        ' position 2.
        Frm1.ResultGenArray(31, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(32, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(32, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(32, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(33, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(33, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(33, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(33, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(34, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(34, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(34, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(35, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(35, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(35, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(35, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(35, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(35, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(36, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(36, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(36, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(36, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(36, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(36, 6) = Frm1.Result(26)

        ' Ticket 37 is the only row that holds positions 27, 28 and 29 together, the last three
        ' positions of the list. When Result is sorted ascending, the three highest numbers
        ' therefore meet in this ticket alone.
        Frm1.ResultGenArray(37, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(37, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(37, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(37, 4) = Frm1.Result(27)
        Frm1.ResultGenArray(37, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(37, 6) = Frm1.Result(29)

        ' Tickets 38 to 46, nine rows, begin with position 3.
        Frm1.ResultGenArray(38, 1) = Frm1.Result(3)
        ' Tickets 38 to 40 start with positions 3 and 4, and all three end with position 29.
        Frm1.ResultGenArray(38, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(38, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(38, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(38, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(38, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(39, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(39, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(39, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(39, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(39, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(39, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(40, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(40, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(40, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(40, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(40, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(40, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(41, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(41, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(41, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(41, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(41, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(41, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(42, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(42, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(42, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(42, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(42, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(42, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(43, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(43, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(43, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(43, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(43, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(43, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(44, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(44, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(44, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(44, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(44, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(44, 6) = Frm1.Result(28)

        ' Tickets 45 and 46 share positions 3, 26 and 27.
        Frm1.ResultGenArray(45, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(45, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(45, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(45, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(45, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(45, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(46, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(46, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(46, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(46, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(46, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(46, 6) = Frm1.Result(27)

        ' Tickets 47 to 54, eight rows, begin with position 4.
        Frm1.ResultGenArray(47, 1) = Frm1.Result(4)
        ' Counting by row, position 3 appears in tickets 1, 6 to 13, 22 to 24 and 38 to 46.
        ' Position 4 appears in tickets 6, 14 to 16, 25 to 30, 38 to 40 and 47 to 54. That makes
        ' 21 tickets each, the same as positions 1 and 2, and position 4 appears in no row after
        ' ticket 54.
        Frm1.ResultGenArray(47, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(47, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(47, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(47, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(47, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(48, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(48, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(48, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(48, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(48, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(48, 6) = Frm1.Result(28)

        ' Tickets 49 to 51 start with positions 4 and 7. Ticket 49 takes positions 7, 8 and 9 in
        ' columns 2 to 4, a run of three neighbouring entries from the list.
        Frm1.ResultGenArray(49, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(49, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(49, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(49, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(49, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(49, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(50, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(50, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(50, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(50, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(50, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(50, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(51, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(51, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(51, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(51, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(51, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(51, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(52, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(52, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(52, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(52, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(52, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(52, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(53, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(53, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(53, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(53, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(53, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(53, 6) = Frm1.Result(29)

        ' Ticket 54 shares four positions with ticket 48: 4, 11, 12 and 19. Overlaps of four
        ' entries therefore occur within the table as well as overlaps of three.
        Frm1.ResultGenArray(54, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(54, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(54, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(54, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(54, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(54, 6) = Frm1.Result(23)

        ' Tickets 55 to 71, seventeen rows, begin with position 5. This is the largest group after
        ' the one starting with position 1. Tickets 56 and 57 share positions 5, 6 and 12, and
        ' tickets 60 and 61 share 5, 8 and 15. So neighbouring tickets can overlap in three
        ' positions, which is expected in this table.
        Frm1.ResultGenArray(55, 1) = Frm1.Result(5)
        ' Ticket 55 contains positions 5, 10 and 24. Tickets 58, 62, 65, 66, 67 and 68 hold the
        ' same trio, seven tickets in all. Editing any one of those three indexes in these rows
        ' changes how often that trio appears together.
        Frm1.ResultGenArray(55, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(55, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(55, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(55, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(55, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(56, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(56, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(56, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(56, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(56, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(56, 6) = Frm1.Result(28)

        ' Positions 5, 18 and 20 appear together in tickets 14, 22, 57, 61, 67 and 71, six tickets
        ' spread across the groups led by positions 1, 2 and 5.
        Frm1.ResultGenArray(57, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(57, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(57, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(57, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(57, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(57, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(58, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(58, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(58, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(58, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(58, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(58, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(59, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(59, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(59, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(59, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(59, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(59, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(60, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(60, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(60, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(60, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(60, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(60, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(61, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(61, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(61, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(61, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(61, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(61, 6) = Frm1.Result(28)

        ' Tickets 62 to 64 start with positions 5 and 9. Tickets 63 and 64 share positions 5, 9
        ' and 27.
        Frm1.ResultGenArray(62, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(62, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(62, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(62, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(62, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(62, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(63, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(63, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(63, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(63, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(63, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(63, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(64, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(64, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(64, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(64, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(64, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(64, 6) = Frm1.Result(27)

        ' Tickets 65 to 68 all start with positions 5 and 10 and all contain position 24. Tickets
        ' 66 to 68 put it in column 6, while ticket 65 puts it in column 5 because position 29
        ' follows it.
        Frm1.ResultGenArray(65, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(65, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(65, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(65, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(65, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(65, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(66, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(66, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(66, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(66, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(66, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(66, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(67, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(67, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(67, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(67, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(67, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(67, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(68, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(68, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(68, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(68, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(68, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(68, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(69, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(69, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(69, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(69, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(69, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(69, 6) = Frm1.Result(25)

        ' Tickets 70 and 71 share positions 5, 18 and 29.
        Frm1.ResultGenArray(70, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(70, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(70, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(70, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(70, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(70, 6) = Frm1.Result(29)

        ' Ticket 71 is the last row containing position 5, because later rows start at position 6
        ' or higher. Counting tickets 2, 7, 14, 22, 25 and 38 as well as this group, position 5
        ' feeds 23 tickets, two more than each of positions 1 to 4.
        Frm1.ResultGenArray(71, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(71, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(71, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(71, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(71, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(71, 6) = Frm1.Result(29)

        ' Tickets 72 to 82, eleven rows, begin with position 6.
        Frm1.ResultGenArray(72, 1) = Frm1.Result(6)
        ' Tickets 72 and 73 share four positions: 6, 7, 19 and 26. Ticket 75 shares 6, 19, 26 and
        ' 28 with ticket 73, and 6, 8, 19 and 26 with ticket 72, so three rows of this group
        ' overlap pairwise in four entries.
        Frm1.ResultGenArray(72, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(72, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(72, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(72, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(72, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(73, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(73, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(73, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(73, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(73, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(73, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(74, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(74, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(74, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(74, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(74, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(74, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(75, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(75, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(75, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(75, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(75, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(75, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(76, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(76, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(76, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(76, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(76, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(76, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(77, 1) = Frm1.Result(6)
        ' Tickets 77 to 79 start with positions 6 and 10. Tickets 78 and 79 share four positions:
        ' 6, 10, 17 and 25.
        Frm1.ResultGenArray(77, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(77, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(77, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(77, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(77, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(78, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(78, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(78, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(78, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(78, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(78, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(79, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(79, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(79, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(79, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(79, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(79, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(80, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(80, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(80, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(80, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(80, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(80, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(81, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(81, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(81, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(81, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(81, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(81, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(82, 1) = Frm1.Result(6)
        ' Ticket 82 takes positions 13, 14 and 15 in a run. Just above it, tickets 80 and 81 share
        ' positions 6, 12 and 28.
        Frm1.ResultGenArray(82, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(82, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(82, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(82, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(82, 6) = Frm1.Result(24)

        ' Tickets 83 to 87, five rows, begin with position 7.
        Frm1.ResultGenArray(83, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(83, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(83, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(83, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(83, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(83, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(84, 1) = Frm1.Result(7)
        ' Tickets 83 and 84 share positions 7, 10 and 22.
        Frm1.ResultGenArray(84, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(84, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(84, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(84, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(84, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(85, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(85, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(85, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(85, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(85, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(85, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(86, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(86, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(86, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(86, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(86, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(86, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(87, 1) = Frm1.Result(7)
        ' Ticket 87 takes positions 17, 18 and 19 in a run and shares positions 7, 17 and 21 with
        ' ticket 85.
        Frm1.ResultGenArray(87, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(87, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(87, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(87, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(87, 6) = Frm1.Result(21)

        ' Tickets 88 to 92, five rows, begin with position 8.
        Frm1.ResultGenArray(88, 1) = Frm1.Result(8)
        ' Tickets 88 and 89 both start with positions 8 and 10 and share nothing else.
        Frm1.ResultGenArray(88, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(88, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(88, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(88, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(88, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(89, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(89, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(89, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(89, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(89, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(89, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(90, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(90, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(90, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(90, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(90, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(90, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(91, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(91, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(91, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(91, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(91, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(91, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(92, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(92, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(92, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(92, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(92, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(92, 6) = Frm1.Result(26)

        ' Tickets 93 to 99, seven rows, begin with position 9.
        Frm1.ResultGenArray(93, 1) = Frm1.Result(9)
        ' Tickets 93 and 94 start with positions 9 and 10. Ticket 93 also shares four positions
        ' with ticket 100, as noted there.
        Frm1.ResultGenArray(93, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(93, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(93, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(93, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(93, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(94, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(94, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(94, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(94, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(94, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(94, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(95, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(95, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(95, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(95, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(95, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(95, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(96, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(96, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(96, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(96, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(96, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(96, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(97, 1) = Frm1.Result(9)
        ' Tickets 97 and 98 share positions 9, 16 and 24.
        Frm1.ResultGenArray(97, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(97, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(97, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(97, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(97, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(98, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(98, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(98, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(98, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(98, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(98, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(99, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(99, 2) = Frm1.Result(20)
        Frm1.ResultGenArray(99, 3) = Frm1.Result(22)
        Frm1.ResultGenArray(99, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(99, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(99, 6) = Frm1.Result(28)

        ' Tickets 100 and 101 begin with position 10. From here on each first position has only a
        ' few rows, because the lower positions have already appeared in many tickets above.
        Frm1.ResultGenArray(100, 1) = Frm1.Result(10)
        ' Ticket 100 shares four positions, 10, 18, 19 and 22, with ticket 93 in the group led by
        ' position 9. Large overlaps therefore cross group boundaries as well as occurring between
        ' neighbours.
        Frm1.ResultGenArray(100, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(100, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(100, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(100, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(100, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(101, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(101, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(101, 3) = Frm1.Result(21)
        Frm1.ResultGenArray(101, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(101, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(101, 6) = Frm1.Result(29)

        ' Tickets 102 and 103 begin with position 11.
        Frm1.ResultGenArray(102, 1) = Frm1.Result(11)
        ' Tickets 102 and 103 share positions 11, 13 and 23.
        Frm1.ResultGenArray(102, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(102, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(102, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(102, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(102, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(103, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(103, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(103, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(103, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(103, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(103, 6) = Frm1.Result(25)

        ' Tickets 104 to 106 begin with position 12. Ticket 104 takes six consecutive positions,
        ' 12, 14, 15, 16, 17 and 18 with 13 skipped, so it draws on one narrow stretch of the
        ' player's list.
        Frm1.ResultGenArray(104, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(104, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(104, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(104, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(104, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(104, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(105, 1) = Frm1.Result(12)
        ' Tickets 105 and 106 share positions 12, 22 and 25.
        Frm1.ResultGenArray(105, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(105, 3) = Frm1.Result(22)
        Frm1.ResultGenArray(105, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(105, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(105, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(106, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(106, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(106, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(106, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(106, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(106, 6) = Frm1.Result(25)

        ' Ticket 107 is the only row that begins with position 13.
        Frm1.ResultGenArray(107, 1) = Frm1.Result(13)
        ' Ticket 107 shares four positions, 17, 19, 20 and 24, with ticket 97.
        Frm1.ResultGenArray(107, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(107, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(107, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(107, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(107, 6) = Frm1.Result(27)

        ' Ticket 108 is the only row that begins with position 14.
        Frm1.ResultGenArray(108, 1) = Frm1.Result(14)
        ' Ticket 108 takes positions 21, 22, 23 and 24 in a run of four. It shares positions 21,
        ' 22 and 29 with ticket 109 below.
        Frm1.ResultGenArray(108, 2) = Frm1.Result(21)
        Frm1.ResultGenArray(108, 3) = Frm1.Result(22)
        Frm1.ResultGenArray(108, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(108, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(108, 6) = Frm1.Result(29)

        ' Ticket 109 is the last row and the highest row index written. It begins with position
        ' 19, and no row begins with any position from 15 to 18 or above 19. Its index is why
        ' tickets must be at least 108 for the ReDim above to make room. If a ticket is added, it
        ' must go below the new highest row, and the caller must pass a tickets value big enough
        ' for that row. When editing any ticket, keep its six positions rising strictly and within
        ' 1 to 29. Otherwise the row loses its ascending order, repeats a position, or reads past
        ' the end of Result.
        Frm1.ResultGenArray(109, 1) = Frm1.Result(19)
        ' Worked example for the last row: with Result(19)=30, Result(20)=31, Result(21)=33,
        ' Result(22)=34, Result(25)=40 and Result(29)=49, ticket 109 reads 30, 31, 33, 34, 40, 49.
        Frm1.ResultGenArray(109, 2) = Frm1.Result(20)
        Frm1.ResultGenArray(109, 3) = Frm1.Result(21)
        Frm1.ResultGenArray(109, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(109, 5) = Frm1.Result(25)
        ' Worked sizes for the ReDim: with tickets = 108 the table runs from row 0 to row 109, an
        ' exact fit for the rows written here. With tickets = 150 it runs to row 151, and rows 110
        ' to 151 stay at their default.
        Frm1.ResultGenArray(109, 6) = Frm1.Result(29)

    End Sub


End Class
