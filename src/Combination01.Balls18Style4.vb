Option Strict Off
Option Explicit On
Partial Public Class Combination01
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fills ResultGenArray with a fixed 42-ticket wheel over 18 numbers. Rows 1 to 42 are tickets
    ''' and columns 1 to 6 are their numbers. Row 0, column 0, column 7 and row tickets + 1 are
    ''' never written. Result must have an upper bound of at least 18.
    ''' </summary>
    Public Sub showText18_4(ByVal tickets As Short)
        ' ReDim without Preserve throws away any earlier table, so each call starts fresh. The
        ' upper row bound is tickets + 1, but row 42 is always written, so tickets must be at
        ' least 41. A smaller value makes a later assignment throw IndexOutOfRangeException. For
        ' example, tickets = 42 gives bounds 43 and 7, which is 44 × 8 slots for 42 × 6 values.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Each ticket copies six Result entries chosen by position, not by value. Within every row
        ' the positions rise strictly from left to right, so the tickets come out sorted whenever
        ' Result is sorted. A duplicate value in Result carries straight into every ticket that
        ' uses either copy. Ticket 1 takes positions 1, 2, 3, 8, 11 and 16.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' Everything read and written belongs to Frm1, not to this form, so Frm1 must already
        ' refer to an object whose Result is filled; if Frm1 is Nothing, this first access throws
        ' NullReferenceException. With Result(1) to Result(18) holding 101 to 118, ticket 1 reads
        ' 101, 102, 103, 108, 111, 116.
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(11)
        ' Position 16 is the highest in ticket 1, so a Result whose upper bound is 15 throws here
        ' after five slots of row 1 are set. Nothing rolls back those writes, and every later row
        ' keeps its ReDim default.
        Frm1.ResultGenArray(1, 6) = Frm1.Result(16)


        ' The 42 × 6 = 252 slots spread over 18 positions average 14 uses each. Positions 1, 2, 3
        ' and 18 each appear in exactly 14 tickets. Editing one entry moves a use from one
        ' position to another and breaks that count.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        ' Tickets 1 to 4 are the only rows holding both positions 1 and 2, so that pair occurs
        ' four times. The four rows then split on their third position, taking 3, 4, 6 and 7.
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(17)

        ' Under Option Strict Off, if the element types of Result and ResultGenArray differ, each
        ' assignment converts implicitly at run time. A value that cannot convert throws at the
        ' line that copies it.
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(13)


        ' Position 11 shows up in tickets 1, 3 and 4, so three of the four rows sharing positions
        ' 1 and 2 also share a third position.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(15)


        ' Checked over all 42 rows, every one of the 18 positions appears in exactly 14 tickets.
        ' Keeping that balance while editing needs a matching change in a second entry that moves
        ' the use back.
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(15)


        ' No two rows use the same six positions. The 14 rows led by position 1 already differ
        ' within their first three entries, and the same holds inside each later group.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(18)


        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(18)


        ' Ticket 9 ends at position 12, the lowest final position of any row. Every other ticket's
        ' column 6 takes a position from 13 to 18.
        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(12)

        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(16)


        ' With the 101 to 118 example, ticket 11 becomes 101, 105, 106, 108, 116, 117.
        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(17)


        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(17)


        ' Each ticket holds 6 × 5 / 2 = 15 pairs of positions, so the 42 rows give 630 pair slots
        ' against 153 distinct pairs among 18 positions.
        Frm1.ResultGenArray(13, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(18)


        ' Ticket 14 is the last row holding position 1. Across rows 1 to 14 its partners fill 14 ×
        ' 5 = 70 slots, shared among the other 17 positions.
        Frm1.ResultGenArray(14, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(18)


        ' Tickets are ordered by their lowest position. Position 1 leads tickets 1 to 14 and
        ' appears in no later ticket. Position 2 leads tickets 15 to 24, position 3 leads 25 to
        ' 31, and position 4 leads 32 to 35. Inserting a ticket out of this order still works, but
        ' the table no longer reads in sequence.
        Frm1.ResultGenArray(15, 1) = Frm1.Result(2)
        ' Position 2 reaches its 14 uses through tickets 1 to 4 plus the ten rows it leads here,
        ' rows 15 to 24.
        Frm1.ResultGenArray(15, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(18)


        ' Tickets 15 to 17 all start with positions 2 and 3. The pair 2 and 3 also sits in ticket
        ' 1, which gives it four occurrences, like the pair 1 and 2.
        Frm1.ResultGenArray(16, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(14)


        Frm1.ResultGenArray(17, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(17)


        Frm1.ResultGenArray(18, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(18)

        ' Tickets 18 and 19 share positions 2, 4 and 18. Position 18 appears in rows 7, 8, 13, 14,
        ' 15, 18, 19, 22, 27, 31, 36, 37, 39 and 41, always in column 6.
        Frm1.ResultGenArray(19, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(20, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(16)


        Frm1.ResultGenArray(21, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(15)


        Frm1.ResultGenArray(22, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(18)


        Frm1.ResultGenArray(23, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(17)


        Frm1.ResultGenArray(24, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(17)


        ' Position 3's uses fall in tickets 1, 5, 6, 7, 15, 16, 17 and 25 to 31, the last seven
        ' being the rows it leads.
        Frm1.ResultGenArray(25, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(14)


        Frm1.ResultGenArray(26, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(17)

        ' With the 101 to 118 example, ticket 27 becomes 103, 105, 106, 111, 115, 118.
        Frm1.ResultGenArray(27, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(18)


        Frm1.ResultGenArray(28, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(15)


        Frm1.ResultGenArray(29, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(16)


        Frm1.ResultGenArray(30, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(30, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(16)


        Frm1.ResultGenArray(31, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(18)


        ' Position 4 leads only tickets 32 to 35. Its other ten uses sit in rows 2, 5, 8, 9, 10,
        ' 15, 18, 19, 25 and 26.
        Frm1.ResultGenArray(32, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(32, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(32, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(16)


        Frm1.ResultGenArray(33, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(33, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(33, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(33, 6) = Frm1.Result(15)


        Frm1.ResultGenArray(34, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(34, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(34, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(17)


        Frm1.ResultGenArray(35, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(35, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(35, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(35, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(35, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(35, 6) = Frm1.Result(17)


        ' Rows 36 to 42 lead with positions 5, 5, 6, 6, 7, 7 and 9, so position 8 never opens a
        ' ticket even though it is used 14 times.
        Frm1.ResultGenArray(36, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(36, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(36, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(36, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(36, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(36, 6) = Frm1.Result(18)


        Frm1.ResultGenArray(37, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(37, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(37, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(37, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(37, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(37, 6) = Frm1.Result(18)


        ' Tickets 38 and 39 are the only rows led by position 6. They have positions 6 and 12 in
        ' common and differ in the rest.
        Frm1.ResultGenArray(38, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(38, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(38, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(38, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(38, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(38, 6) = Frm1.Result(13)


        Frm1.ResultGenArray(39, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(39, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(39, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(39, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(39, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(39, 6) = Frm1.Result(18)


        ' Tickets 40 and 41 are the only rows led by position 7, and they share positions 7 and
        ' 16.
        Frm1.ResultGenArray(40, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(40, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(40, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(40, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(40, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(40, 6) = Frm1.Result(16)


        ' With the 101 to 118 example, ticket 41 becomes 107, 112, 115, 116, 117, 118.
        Frm1.ResultGenArray(41, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(41, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(41, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(41, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(41, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(41, 6) = Frm1.Result(18)


        ' This last row is the highest index written, and it sets the lower limit on tickets noted
        ' at the ReDim.
        Frm1.ResultGenArray(42, 1) = Frm1.Result(9)
        ' Ticket 42 opens at position 9, the largest first position in the table. Positions 10 to
        ' 18 only ever appear after a smaller one.
        Frm1.ResultGenArray(42, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(42, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(42, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(42, 5) = Frm1.Result(14)
        ' When tickets exceeds 42, the rows from 43 up to tickets + 1 keep their default values.
        ' With tickets = 50, that leaves nine unfilled rows at the end of the array.
        Frm1.ResultGenArray(42, 6) = Frm1.Result(15)

    End Sub
End Class
