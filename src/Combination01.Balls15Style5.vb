Partial Public Class Combination01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the shared table with a fixed set of 31 tickets built from Result(1) to Result(15);
    ''' Result(0) is never read. The rows are fixed, so tickets sets only the table size, not which
    ''' tickets are made. The 31 × 6 = 186 slots are shared out as follows: picks 3, 4, 6, 7, 10 and
    ''' 13 appear on 13 tickets each, and the other nine picks on 12 each (6 × 13 + 9 × 12 = 186).
    ''' </summary>
    Public Sub showText15_5(ByVal tickets As Short)

        ' Visual Basic upper bounds are inclusive, so this gives rows 0 to tickets + 1 and columns
        ' 0 to 7, but only rows 1 to 31 and columns 1 to 6 are written. tickets must be at least
        ' 30: with tickets = 29 the top row is 30, and the write to row 31 throws
        ' IndexOutOfRangeException. ReDim without Preserve discards any earlier table, so rows
        ' past 31 and columns 0 and 7 hold the element type's default value.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Each ticket takes six distinct positions in ascending order, and the tickets are ordered
        ' by those positions. If Result is in ascending order, every ticket is too. Duplicate
        ' values in Result pass straight through as duplicate numbers on a ticket.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' Column k of each row holds that ticket's k-th smallest position, so column 1 is the
        ' lowest pick on the ticket and column 6 the highest. Down the 31 rows, column 1 holds
        ' pick 1 twelve times, pick 2 seven times, pick 3 six times, pick 4 three times, pick 5
        ' twice and pick 7 once (12 + 7 + 6 + 3 + 2 + 1 = 31).
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(14)


        ' Tickets 1 and 2 share positions 1, 2, 3 and 11, and differ only in their other two: 6
        ' and 14 on ticket 1 against 8 and 13 here. Picks 1 and 2 sit together on tickets 1 to 5
        ' and on no later ticket. Pick 1 stops after ticket 12, and pick 2 does not appear again
        ' until ticket 13.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(12)
        ' Index 15 is the highest index read from Result, and this is its first read. If Result's
        ' upper bound is 14, this line throws IndexOutOfRangeException after rows 1 and 2 and
        ' columns 1 to 5 of row 3 are already filled in the new table. A smaller bound fails on an
        ' earlier read, such as Result(14) in ticket 1.
        Frm1.ResultGenArray(3, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(13)

        ' Across tickets 1 to 12, pick 1 shares a ticket with every other pick. Picks 2, 6, 7 and
        ' 15 share one with it five times each, and the other ten picks four times each, which
        ' fills the 12 × 5 = 60 slots beside pick 1 (4 × 5 + 10 × 4 = 60). This ticket ends at
        ' position 10, the lowest final column of any row; every other row's column 6 is 11 or
        ' higher.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(10)

        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(11)

        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(14)

        ' Tickets 4 and 10 share positions 1, 5, 6 and 7, so both carry the same run of three
        ' consecutive picks, 5, 6 and 7.
        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(15)

        ' Tickets 1 to 12 are exactly the twelve that hold pick 1; from this ticket on, pick 1
        ' never appears again.
        Frm1.ResultGenArray(13, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(14)

        ' Tickets 13 to 19 are the seven that hold pick 2 without pick 1. With the five in tickets
        ' 1 to 5, they give pick 2 its 12 appearances.
        Frm1.ResultGenArray(14, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(15, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(16, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(12)

        Frm1.ResultGenArray(17, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(18, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(15)

        ' Columns 1 and 2 here are positions 2 and 9, a gap of seven. No other ticket has so wide
        ' a gap between its two lowest picks; ticket 12 comes closest with 1 and 7.
        Frm1.ResultGenArray(19, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(15)

        ' From here on no ticket holds pick 1 or 2. Tickets 20 to 25 are the six with pick 3 as
        ' their lowest. Together with tickets 1, 2, 6, 7, 13, 14 and 15, they bring pick 3 to its
        ' 13 appearances.
        Frm1.ResultGenArray(20, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(21, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(12)

        Frm1.ResultGenArray(22, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(23, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(24, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(12)

        Frm1.ResultGenArray(25, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(15)

        ' Tickets 26 to 28 start at pick 4, and tickets 29 and 30 at pick 5. No ticket starts at
        ' pick 6, because each of the 13 tickets that hold it also holds a lower pick.
        Frm1.ResultGenArray(26, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(27, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(28, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(14)

        ' Tickets 29 and 30 share positions 5, 9, 10 and 12. Ticket 29 adds 6 and 13, and ticket
        ' 30 adds 8 and 14.
        Frm1.ResultGenArray(29, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(30, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(30, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(14)

        ' This is the only ticket that holds none of picks 1 to 6.
        Frm1.ResultGenArray(31, 1) = Frm1.Result(7)
        ' Pick 7 is the lowest pick on this ticket, and this ticket completes its 13 appearances:
        ' tickets 4, 5, 6, 10, 12, 15, 16, 22, 23, 24, 27, 28 and 31.
        Frm1.ResultGenArray(31, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(13)
        ' After this line all 186 slots in rows 1 to 31 are written. The method only fills
        ' Frm1.ResultGenArray; it reads nothing back from the table and draws nothing itself.
        Frm1.ResultGenArray(31, 6) = Frm1.Result(14)

    End Sub

End Class
