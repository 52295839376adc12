Partial Public Class Combination01
    Inherits System.Windows.Forms.Form


#Region "Combination 17"


    ''' <summary>
    ''' Spreads the seventeen numbers over six tickets, and each of the seventeen indices appears in
    ''' at least one ticket. tickets must be at least 6, because rows 1 to 6 are written whatever
    ''' value is passed.
    ''' </summary>
    Public Sub showText17_1(ByVal tickets As Short)
        ' ReDim without Preserve throws away the previous tickets. VB bounds start at 0 and are
        ' inclusive, so tickets = 6 gives an 8 by 8 array. Rows 1 to 6 and columns 1 to 6 are
        ' filled, while row 0, row 7, column 0 and column 7 keep their default value. A tickets
        ' value below the number of rows written here raises IndexOutOfRangeException, and a
        ' larger one leaves the extra rows at their default.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' In every row of all three patterns the Result indices rise and none repeats. Each ticket
        ' therefore comes out in ascending order with six different entries whenever Result is
        ' sorted and holds distinct numbers.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(14)

        ' Tickets 1 and 2 share four indices, Result(1), (3), (6) and (14). Tickets 3 and 6 also
        ' share four, Result(4), (9), (13) and (15). No other pair of tickets in this pattern
        ' shares more than three, so editing either of these rows changes the largest overlaps
        ' first.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(15)

        ' Ticket 3 is the last ticket to hold Result(1), which appears only in tickets 1 to 3.
        ' Tickets 4, 5 and 6 start with Result(2), (3) and (4).
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(15)

        ' Ticket 4 shares no index with any other ticket. It is the only ticket holding Result(2),
        ' (5), (7), (10), (11) and (16). Changing a slot here removes that index from the whole
        ' set unless another row is changed to take it.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(16)

        ' Result(8) and Result(17) appear only in tickets 5 and 6, and those two indices are the
        ' whole overlap between the two tickets.
        Frm1.ResultGenArray(5, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(17)

        ' Once ticket 6 is written, the tally per index is as follows. Result(1), (3), (4), (6),
        ' (9), (13), (14) and (15) appear three times each. Result(8), (12) and (17) appear twice
        ' each. The six indices of ticket 4 appear once each. That gives 8 × 3 + 3 × 2 + 6 = 36
        ' slots, exactly six tickets of six.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(17)
    End Sub

    ''' <summary>
    ''' Eleven-ticket pattern, so tickets must be at least 11. Only tickets 1 to 6 hold Result(1).
    ''' </summary>
    Public Sub showText17_2(ByVal tickets As Short)
        ' For tickets = 11 the array is 13 by 8, and only rows 1 to 11 are filled.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Tickets 1 to 6 and ticket 10 draw only from Result(1), (3), (5), (6), (8), (10), (15),
        ' (16) and (17). None of those nine indices appears in tickets 7, 8, 9 or 11, so this
        ' pattern splits into two groups of tickets that never share an index.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(10)

        ' Tickets 1 and 2 share Result(1), (3), (5), (6) and (8) and differ only in the last slot,
        ' Result(10) against Result(16).
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(16)

        ' Tickets 3 to 6 share Result(1), (10), (15), (16) and (17) and differ only in the second
        ' slot, which takes Result(3), (5), (6) and (8) in turn.
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        ' Counting tickets 1 to 11, Result(1) appears in six tickets. Result(10), (15), (16) and
        ' (17) appear in five each, and all of their appearances fall inside the first group of
        ' tickets.
        Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(17)

        ' Tickets 7, 8 and 9 all hold Result(2) and Result(14).
        Frm1.ResultGenArray(7, 1) = Frm1.Result(2)
        ' Tickets 7, 8, 9 and 11 cover the other eight indices, Result(2), (4), (7), (9), (11),
        ' (12), (13) and (14). Each of those indices sits in exactly three of the four tickets,
        ' which fills 8 × 3 = 24 slots, or four tickets of six.
        Frm1.ResultGenArray(7, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(8, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(9, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(14)

        ' Ticket 10 holds the four second-slot values of tickets 3 to 6 plus Result(15) and
        ' Result(17). As a result it shares four indices with each of tickets 1 and 2, and three
        ' with each of tickets 3 to 6.
        Frm1.ResultGenArray(10, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(17)

        ' Ticket 11 holds neither Result(2) nor Result(14), the two indices common to tickets 7 to
        ' 9. It overlaps each of those three tickets in exactly four indices. For ticket 7 these
        ' are Result(4), (7), (9) and (11).
        Frm1.ResultGenArray(11, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(13)
    End Sub

    ''' <summary>
    ''' Twenty-ticket pattern, so tickets must be at least 20. Result(11) sits in tickets 1 to 7 and
    ''' in no later ticket.
    ''' </summary>
    Public Sub showText17_3(ByVal tickets As Short)
        ' For tickets = 20 the array is 22 by 8, and only rows 1 to 20 are filled.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Across all twenty tickets, Result(8) fills eight slots and every other index fills
        ' seven. That gives 16 × 7 + 8 = 120 slots, exactly twenty tickets of six. Because each
        ' index sits in at least seven tickets, no single row is the only carrier of any index.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(16)

        ' Tickets 1 to 7 all hold Result(11), so any two of them share at least that index.
        ' Tickets 1 and 2 share exactly Result(1) and Result(11).
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(3, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(4, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(5, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(6, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(7, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(15)

        ' Result(1) returns here and fills tickets 8 to 12 in a row. With tickets 1 and 2, that
        ' makes seven appearances, and it appears in no ticket after 12.
        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(17)

        ' Result(2) is the first entry of tickets 13 to 16. With its earlier places in tickets 1,
        ' 3 and 8, it also reaches seven appearances.
        Frm1.ResultGenArray(13, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(14, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(15, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(16, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(16)

        ' Ticket 17 pairs Result(8), the only index placed eight times, with the five highest
        ' indices, Result(13) to Result(17).
        Frm1.ResultGenArray(17, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(18, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(19, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(17)

        ' This last row gives each of Result(3), (4), (7), (9), (13) and (14) its seventh ticket.
        ' That completes the seven-per-index tally traced at ticket 1, so removing this row leaves
        ' those six indices at six appearances each.
        Frm1.ResultGenArray(20, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(14)
    End Sub

#End Region


End Class
