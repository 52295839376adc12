Partial Public Class Combination03
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fills Frm1.ResultGenArray with a fixed table of 275 six-number tickets. Each cell takes
    ''' Frm1.Result(k), where k is a position from 1 to 31 in the player's list, not a lottery
    ''' number. A different set of chosen numbers therefore needs no change to this table; only the
    ''' contents of Frm1.Result change. Frm1.Result must hold at least 32 elements (indices up to
    ''' 31) and be filled before this runs, because positions 1 through 31 are all read. Rows 1 to
    ''' 275 are written and nothing else, so the tickets argument must be at least 274.
    ''' </summary>
    Sub showText31_3(ByVal tickets As Int16)
        ' ReDim without Preserve replaces the array, so the previous table is discarded before the
        ' first row is written. Any code still holding a reference to the old array keeps seeing
        ' the old contents. The bounds are 0 to tickets + 1 by 0 to 7. For tickets = 274 that
        ' gives rows 0..275 and columns 0..7, exactly enough for the last row written below. Any
        ' smaller value makes a later write fall outside the array after the old data is already
        ' gone. If tickets is larger than 274, rows 276 and up keep the element default, as do row
        ' 0, column 0 and column 7, since none of them is ever assigned. tickets + 1 is evaluated
        ' as Integer because the literal 1 is Integer, so tickets = 32767 does not overflow the
        ' Int16 range here.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Row 1, column 1. Within every row the six Result positions strictly increase left to
        ' right, so no ticket names the same position twice. If Frm1.Result holds 31 distinct
        ' numbers, every ticket has six distinct numbers. If Result is sorted ascending, each
        ' ticket also reads in ascending order.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        ' Rows 1 to 8 all begin with positions 1 and 2, eight rows, and their third positions run
        ' 3, 4, 5, 6, 7, 9, 10, 12, skipping 8 and 11. Every later pair of leading positions forms
        ' a similar run, so a ticket is found first by its opening two positions and then by its
        ' third.
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        ' Each row strictly increases and reads only indices 1 to 31, so column c can hold only
        ' positions c through 25 + c. Column 1 is at most 26 and column 6 is at least 6. Row 1
        ' sits at the low edge, with 1, 2, 3 in columns 1 to 3. A ticket outside these limits
        ' cannot keep its six positions rising within 31.
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)

        ' The blank line after column 3 in each ticket is layout only. Columns 4 to 6 are filled
        ' exactly like columns 1 to 3, and column 7 is never filled.
        Frm1.ResultGenArray(1, 4) = Frm1.Result(18)
        ' If Result is an array with upper bound 19, the read of Result(18) just above succeeds
        ' and this read of Result(20) is the first to fail. For a .NET array that raises
        ' IndexOutOfRangeException. By then the ReDim has already replaced the table, and only row
        ' 1, columns 1 to 4, hold new values. A caller that catches the error therefore sees an
        ' almost empty ResultGenArray, not the previous one.
        Frm1.ResultGenArray(1, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(29)

        ' Row 2 differs from row 1 first in column 3, position 4 against 3, so it sorts after row
        ' 1 even though its fourth position, 8, is far below row 1's 18. Only the first column
        ' where two rows differ decides their order. The later columns of neighbouring rows need
        ' not rise.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4)

        ' Row indices are literal numbers. Placing a new ticket at its sorted position, say
        ' between rows 2 and 3, means renumbering every later row and raising the last index to
        ' 276. The caller must then pass tickets of at least 275, because the ReDim bound of
        ' tickets + 1 would otherwise fall one row short.
        Frm1.ResultGenArray(2, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(27)

        ' Row 3 is placed by its third position alone. It shares 1, 2 with rows 1 and 2, and its 5
        ' is greater than their 3 and 4. Its columns 4 to 6, 13, 15 and 21, play no part in where
        ' it sits.
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(5)

        Frm1.ResultGenArray(3, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(21)

        ' Row 4 reads Result(22) in column 5, while row 8 reads it in column 4. One index can feed
        ' different columns in different tickets, so code that reads one column of ResultGenArray
        ' cannot assume that column maps to a fixed range of positions.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(6)

        Frm1.ResultGenArray(4, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(24)

        ' Row 5 ends at 19, the lowest column 6 value among rows 1 to 8, which run 29, 27, 21, 24,
        ' 19, 31, 28, 30. The last column follows no order across rows, because rows are already
        ' ordered by their earlier columns.
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(5, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(19)

        ' Row 6 is the first row to read Result(31), the highest index used anywhere in the table.
        ' No row ever reads Result(0), so whatever the caller stores at index 0 has no effect on
        ' the tickets.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(6, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(31)

        ' Row 7 is the first row to read Result(10), Result(14), Result(26) and Result(28). Its
        ' last four indices are all new at this point, while its first two repeat those of every
        ' row above it.
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(7, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(28)

        ' Row 8 is the first row to read Result(30). By the end of this row every index from 1 to
        ' 31 has been read at least once. If Result is an array with too few elements, the first
        ' out-of-range read therefore happens within rows 1 to 8.
        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(8, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(30)

        ' Rows 9 to 17 share the leading pair 1, 3. These nine rows form the longest run of any
        ' leading pair under position 1. Their third positions run 4, 5, 6, 7, 9, 9, 10, 11, 13;
        ' the repeated 9 belongs to the pair at rows 13 and 14.
        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(4)

        Frm1.ResultGenArray(9, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(31)

        ' Row 10's fourth position, 23, is far above row 9's 13. Row 10 still sorts after row 9,
        ' because its third position, 5, already exceeds row 9's 4.
        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(5)

        Frm1.ResultGenArray(10, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(29)

        ' Rows 11 and 9 have three positions in common, 1, 3 and 13, without being neighbours. The
        ' row order tracks only shared leading positions, not overall overlap between tickets.
        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(6)

        Frm1.ResultGenArray(11, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(25)

        ' Row 12 reads position 13 in column 5, while row 11 holds it in column 4. The same Result
        ' index can land in different columns of neighbouring tickets.
        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(12, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(28)

        ' Rows 13 and 14 both begin with positions 1, 3, 9. The rows are ordered by their full
        ' position lists, so the fourth position, 10 before 15, decides which comes first.
        Frm1.ResultGenArray(13, 1) = Frm1.Result(1)
        ' Row 13 reads Result(9) and Result(10) side by side in columns 3 and 4. Row 15 starts its
        ' third column at 10, so both rows that begin 1, 3, 9 must stay before row 15 for the
        ' order to hold.
        Frm1.ResultGenArray(13, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(13, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(30)

        ' Row 14's fifth position, 22, is lower than row 13's 23. Row 14 still sorts later,
        ' because column 4 settles the order first, 15 against 10.
        Frm1.ResultGenArray(14, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(14, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(29)

        ' Rows 14 to 17 all end in position 29 in column 6, four rows in a row, while their
        ' earlier columns differ. Column 6 orders two rows only when they are equal in columns 1
        ' to 5, which never happens in this table.
        Frm1.ResultGenArray(15, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(15, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(29)

        ' Row 16 is the only row that begins 1, 3 and reads Result(27). Its 16 and 27 in columns 4
        ' and 5 leave room only for 29 in column 6 before the shared value the next row also ends
        ' with.
        Frm1.ResultGenArray(16, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(16, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(29)

        ' Row 17 is the last row that begins 1, 3. Its third position, 13, is the highest third
        ' value in rows 9 to 17. Row 18 restarts column 3 at 5 because column 2 rises to 4.
        Frm1.ResultGenArray(17, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(17, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(29)

        ' Rows 18 and 19 share 1, 4, 5 and differ from the fourth position on, 8 against 11.
        Frm1.ResultGenArray(18, 1) = Frm1.Result(1)
        ' Rows 18 to 25 share 1, 4, eight rows, with third positions 5, 5, 6, 8, 8, 8, 8, 17. Row
        ' 18's column 6 value, 11, is the smallest last position of any row in the table; no other
        ' row ends below 17.
        Frm1.ResultGenArray(18, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(5)

        Frm1.ResultGenArray(18, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(11)

        ' Rows 19 and 20 both read Result(21) in column 5 but are ordered at column 3, 5 before 6.
        ' Row 19 ends at 30 and row 20 at 31.
        Frm1.ResultGenArray(19, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(5)

        Frm1.ResultGenArray(19, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(30)

        ' Row 20 is the only row beginning 1, 4 with third position 6. It comes before the four
        ' rows beginning 1, 4, 8 because 6 is less than 8. Its fourth position, 7, is the lowest
        ' value column 4 can take after a 6 in column 3.
        Frm1.ResultGenArray(20, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(6)

        Frm1.ResultGenArray(20, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(31)

        ' Rows 21 to 24 all begin with positions 1, 4, 8 and are ordered by the fourth position:
        ' 10, 12, 14, 15. Any new ticket with the same start belongs among them at its fourth
        ' position.
        Frm1.ResultGenArray(21, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(21, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(22, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(22, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(23, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(23, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(24, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(24, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(20)

        ' Row 25 ends the run beginning 1, 4. Its third position, 17, is far above the 8 of rows
        ' 21 to 24. With 17 in column 3, columns 4 to 6 must come from 18 to 31, and here they are
        ' 25, 28 and 31.
        Frm1.ResultGenArray(25, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(25, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(31)

        ' Rows 26 to 29 share 1, 5, four rows, with third positions 6, 7, 14 and 16.
        Frm1.ResultGenArray(26, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(6)

        Frm1.ResultGenArray(26, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(27)

        ' Row 27 reads Result(17), as row 25 does, and Result(22), as rows 4, 8, 14 and 21 do.
        ' Repeated indices across rows are normal. Only a whole row repeated would be a duplicate
        ' ticket.
        Frm1.ResultGenArray(27, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(27, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(22)

        ' Row 28 jumps to 14 in column 3, past the 6 and 7 of rows 26 and 27. Its columns 4 and 5,
        ' 18 and 19, are adjacent positions.
        Frm1.ResultGenArray(28, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(28, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(28)

        ' Row 29 closes the run beginning 1, 5. Row 30 opens the run beginning 1, 6, so column 3
        ' drops from 16 to 8 without breaking the order, because column 2 has risen.
        Frm1.ResultGenArray(29, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(29, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(31)

        ' Rows 30 to 35 share 1, 6, six rows, with third positions 8, 9, 12, 14, 14 and 15.
        Frm1.ResultGenArray(30, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(30, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(30, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(31, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(31, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(26)

        ' Position 24 appears in rows 30, 31, 32 and 35, all of which begin 1, 6. Only the full
        ' six-position list of a row is unique; single positions repeat freely across neighbouring
        ' tickets.
        Frm1.ResultGenArray(32, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(32, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(32, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(33, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(33, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(33, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(33, 6) = Frm1.Result(30)

        ' Rows 33 and 34 share 1, 6, 14, ordered by the fourth position, 16 before 21.
        Frm1.ResultGenArray(34, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(34, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(34, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(29)

        ' Row 35 is the last row beginning 1, 6. Its third position, 15, exceeds the 14 of rows 33
        ' and 34, so it follows them even though its fourth position, 16, equals row 33's.
        Frm1.ResultGenArray(35, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(35, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(35, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(35, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(35, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(35, 6) = Frm1.Result(24)

        ' Rows 36 to 40 share 1, 7, five rows, with third positions 9, 10, 14, 14 and 15.
        Frm1.ResultGenArray(36, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(36, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(36, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(36, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(36, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(36, 6) = Frm1.Result(23)

        ' Row 37 reads 10 and 11 in columns 3 and 4. It reads 17 in column 5, while row 36 holds
        ' 17 in column 4.
        Frm1.ResultGenArray(37, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(37, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(37, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(37, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(37, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(37, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(38, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(38, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(38, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(38, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(38, 5) = Frm1.Result(30)
        Frm1.ResultGenArray(38, 6) = Frm1.Result(31)

        ' Rows 38 and 39 share 1, 7, 14, ordered by 18 before 24.
        Frm1.ResultGenArray(39, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(39, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(39, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(39, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(39, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(39, 6) = Frm1.Result(29)

        ' Row 40 is the last row beginning 1, 7. Its third position, 15, follows the 14 of rows 38
        ' and 39, and it ends with 26 and 27.
        Frm1.ResultGenArray(40, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(40, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(40, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(40, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(40, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(40, 6) = Frm1.Result(27)

        ' Row 41 is the only ticket beginning 1, 8. From here to row 54, the runs under position 1
        ' are short. Second position 8 has one row, 9 and 10 have two each, 11 has three, and 12,
        ' 13, 14, 15, 19 and 24 have one each.
        Frm1.ResultGenArray(41, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(41, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(41, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(41, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(41, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(41, 6) = Frm1.Result(30)

        ' Rows 42 and 43 share 1, 9 and are ordered by the third position, 10 before 14.
        Frm1.ResultGenArray(42, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(42, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(42, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(42, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(42, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(42, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(43, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(43, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(43, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(43, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(43, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(43, 6) = Frm1.Result(28)

        ' Rows 44 and 45 share 1, 10 and are ordered by 13 before 15. Row 44 ends with 29 and 30,
        ' and row 45 with 31.
        Frm1.ResultGenArray(44, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(44, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(44, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(44, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(44, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(44, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(45, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(45, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(45, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(45, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(45, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(45, 6) = Frm1.Result(31)

        ' Rows 46 to 48 share 1, 11, with third positions 12, 13 and 18. Row 46 places 11, 12 and
        ' then 14, 15 in columns 2 to 5. Consecutive positions satisfy the strict increase every
        ' row keeps.
        Frm1.ResultGenArray(46, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(46, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(46, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(46, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(46, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(46, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(47, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(47, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(47, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(47, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(47, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(47, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(48, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(48, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(48, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(48, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(48, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(48, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(49, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(49, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(49, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(49, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(49, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(49, 6) = Frm1.Result(27)

        ' Row 50 holds 20, 21 and 22 in columns 3 to 5, three consecutive positions in one ticket.
        Frm1.ResultGenArray(50, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(50, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(50, 3) = Frm1.Result(20)

        Frm1.ResultGenArray(50, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(50, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(50, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(51, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(51, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(51, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(51, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(51, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(51, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(52, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(52, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(52, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(52, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(52, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(52, 6) = Frm1.Result(30)

        ' Row 53 begins 1, 19. Second positions 16 to 18 are skipped entirely, so no ticket in the
        ' table begins 1, 16 or 1, 17 or 1, 18.
        Frm1.ResultGenArray(53, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(53, 2) = Frm1.Result(19)
        Frm1.ResultGenArray(53, 3) = Frm1.Result(22)

        Frm1.ResultGenArray(53, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(53, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(53, 6) = Frm1.Result(31)

        ' Row 54 is the last ticket that starts with position 1. Rows 1 to 54 give that position
        ' 54 leading rows, the largest block in the table.
        Frm1.ResultGenArray(54, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(54, 2) = Frm1.Result(24)
        Frm1.ResultGenArray(54, 3) = Frm1.Result(26)

        Frm1.ResultGenArray(54, 4) = Frm1.Result(28)
        Frm1.ResultGenArray(54, 5) = Frm1.Result(30)
        Frm1.ResultGenArray(54, 6) = Frm1.Result(31)

        ' Rows 55 to 100 lead with position 2, 46 rows. None of them uses position 1, because
        ' every ticket containing position 1 sorts before this point. The same holds for each
        ' later block: a ticket never contains a position lower than its leading one.
        Frm1.ResultGenArray(55, 1) = Frm1.Result(2)
        ' Rows 55 to 61 share 2, 3, seven rows, with third positions 4, 5, 7, 8, 9, 16 and 16. The
        ' runs under position 2 follow the same column-by-column order as those under position 1.
        Frm1.ResultGenArray(55, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(55, 3) = Frm1.Result(4)

        Frm1.ResultGenArray(55, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(55, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(55, 6) = Frm1.Result(22)

        ' Row 56 sorts after row 55 at column 3, 5 against 4, even though its fourth position, 6,
        ' is lower than row 55's 11.
        Frm1.ResultGenArray(56, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(56, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(56, 3) = Frm1.Result(5)

        Frm1.ResultGenArray(56, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(56, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(56, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(57, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(57, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(57, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(57, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(57, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(57, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(58, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(58, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(58, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(58, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(58, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(58, 6) = Frm1.Result(26)

        ' Row 59 ends at 17, the lowest column 6 value among rows 55 to 61, which run 22, 25, 28,
        ' 26, 17, 31, 30.
        Frm1.ResultGenArray(59, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(59, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(59, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(59, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(59, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(59, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(60, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(60, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(60, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(60, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(60, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(60, 6) = Frm1.Result(31)

        ' Rows 60 and 61 share 2, 3, 16, ordered by 19 before 20.
        Frm1.ResultGenArray(61, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(61, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(61, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(61, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(61, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(61, 6) = Frm1.Result(30)

        ' Rows 62 to 67 share 2, 4, six rows, with third positions 5, 6, 9, 10, 16 and 17.
        Frm1.ResultGenArray(62, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(62, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(62, 3) = Frm1.Result(5)

        Frm1.ResultGenArray(62, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(62, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(62, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(63, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(63, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(63, 3) = Frm1.Result(6)

        Frm1.ResultGenArray(63, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(63, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(63, 6) = Frm1.Result(20)

        ' Row 64 reads 9 and 12 in columns 3 and 4, as do rows 6, 59, 69 and 82. Such rows differ
        ' only in their other columns, and those decide their places in the table.
        Frm1.ResultGenArray(64, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(64, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(64, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(64, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(64, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(64, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(65, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(65, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(65, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(65, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(65, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(65, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(66, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(66, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(66, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(66, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(66, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(66, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(67, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(67, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(67, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(67, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(67, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(67, 6) = Frm1.Result(30)

        ' Rows 68 to 73 share 2, 5, six rows, with third positions 8, 9, 10, 15, 15 and 19.
        Frm1.ResultGenArray(68, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(68, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(68, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(68, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(68, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(68, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(69, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(69, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(69, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(69, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(69, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(69, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(70, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(70, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(70, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(70, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(70, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(70, 6) = Frm1.Result(27)

        ' Row 71 ends with 28 and 29, while row 72, which shares its first three positions, ends
        ' at 22. Column 6 drops between these neighbours because column 4 has already ordered
        ' them.
        Frm1.ResultGenArray(71, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(71, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(71, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(71, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(71, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(71, 6) = Frm1.Result(29)

        ' Rows 71 and 72 share 2, 5, 15, ordered by 17 before 18.
        Frm1.ResultGenArray(72, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(72, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(72, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(72, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(72, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(72, 6) = Frm1.Result(22)

        ' Row 73 is the last row beginning 2, 5. Its third position, 19, is the highest third
        ' value in that run. Row 74 restarts column 3 at 7 because column 2 rises to 6.
        Frm1.ResultGenArray(73, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(73, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(73, 3) = Frm1.Result(19)

        Frm1.ResultGenArray(73, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(73, 5) = Frm1.Result(30)
        Frm1.ResultGenArray(73, 6) = Frm1.Result(31)

        ' Rows 74 to 78 share 2, 6, five rows, with third positions 7, 7, 8, 10 and 13.
        Frm1.ResultGenArray(74, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(74, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(74, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(74, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(74, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(74, 6) = Frm1.Result(21)

        ' Rows 74 and 75 share 2, 6, 7, ordered by 9 before 11.
        Frm1.ResultGenArray(75, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(75, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(75, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(75, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(75, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(75, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(76, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(76, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(76, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(76, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(76, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(76, 6) = Frm1.Result(28)

        ' Row 77's third position, 10, lies between row 76's 8 and row 78's 13. Its column 6
        ' value, 31, is the highest among rows 74 to 78.
        Frm1.ResultGenArray(77, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(77, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(77, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(77, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(77, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(77, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(78, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(78, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(78, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(78, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(78, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(78, 6) = Frm1.Result(27)

        ' Rows 79 to 81 share 2, 7, three rows, with third positions 8, 10 and 11.
        Frm1.ResultGenArray(79, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(79, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(79, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(79, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(79, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(79, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(80, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(80, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(80, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(80, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(80, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(80, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(81, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(81, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(81, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(81, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(81, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(81, 6) = Frm1.Result(29)

        ' Rows 82 to 85 share 2, 8, four rows, made of two pairs: 2, 8, 9 in rows 82 and 83 and 2,
        ' 8, 11 in rows 84 and 85. No ticket begins 2, 8, 10.
        Frm1.ResultGenArray(82, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(82, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(82, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(82, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(82, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(82, 6) = Frm1.Result(29)

        ' Rows 82 and 83 share 2, 8, 9, ordered by 12 before 21.
        Frm1.ResultGenArray(83, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(83, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(83, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(83, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(83, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(83, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(84, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(84, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(84, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(84, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(84, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(84, 6) = Frm1.Result(31)

        ' Rows 84 and 85 share 2, 8, 11, ordered by 17 before 18.
        Frm1.ResultGenArray(85, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(85, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(85, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(85, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(85, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(85, 6) = Frm1.Result(30)

        ' Rows 86 to 89 share 2, 9, four rows, with third positions 10, 11, 12 and 13, one per row
        ' in unbroken sequence.
        Frm1.ResultGenArray(86, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(86, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(86, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(86, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(86, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(86, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(87, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(87, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(87, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(87, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(87, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(87, 6) = Frm1.Result(23)

        ' Row 88 reads 15, 16 and 18 in columns 4 to 6. Its column 6 value, 18, is the second
        ' lowest among rows 55 to 100, after row 59's 17.
        Frm1.ResultGenArray(88, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(88, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(88, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(88, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(88, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(88, 6) = Frm1.Result(18)

        Frm1.ResultGenArray(89, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(89, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(89, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(89, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(89, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(89, 6) = Frm1.Result(30)

        ' Rows 90 to 92 share 2, 10, three rows, with third positions 15, 15 and 19.
        Frm1.ResultGenArray(90, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(90, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(90, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(90, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(90, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(90, 6) = Frm1.Result(27)

        ' Rows 90 and 91 share 2, 10, 15, ordered by 18 before 21.
        Frm1.ResultGenArray(91, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(91, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(91, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(91, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(91, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(91, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(92, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(92, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(92, 3) = Frm1.Result(19)

        Frm1.ResultGenArray(92, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(92, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(92, 6) = Frm1.Result(27)

        ' Rows 93 and 94 share 2, 11, and rows 95 and 96 share 2, 13. Second position 12 never
        ' follows a leading 2 in this table.
        Frm1.ResultGenArray(93, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(93, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(93, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(93, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(93, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(93, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(94, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(94, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(94, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(94, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(94, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(94, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(95, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(95, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(95, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(95, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(95, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(95, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(96, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(96, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(96, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(96, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(96, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(96, 6) = Frm1.Result(31)

        ' Rows 97, 98 and 99 each stand alone, with second positions 14, 16 and 17. A new ticket
        ' led by 2 whose second position is 12, 15 or 18 to 22 would open a new run at its sorted
        ' place here.
        Frm1.ResultGenArray(97, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(97, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(97, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(97, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(97, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(97, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(98, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(98, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(98, 3) = Frm1.Result(20)

        Frm1.ResultGenArray(98, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(98, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(98, 6) = Frm1.Result(26)

        ' Row 99 holds 17 and 18 in columns 2 and 3 and 20 and 21 in columns 4 and 5. Adjacent
        ' positions are common in the table and get no special handling.
        Frm1.ResultGenArray(99, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(99, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(99, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(99, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(99, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(99, 6) = Frm1.Result(24)

        ' Row 100 closes the block led by position 2. Its run of 23, 24, 25 sorts after every
        ' other row that starts with 2.
        Frm1.ResultGenArray(100, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(100, 2) = Frm1.Result(23)
        Frm1.ResultGenArray(100, 3) = Frm1.Result(24)

        Frm1.ResultGenArray(100, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(100, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(100, 6) = Frm1.Result(29)

        ' Rows 101 to 136 lead with position 3, 36 rows. Running total: 54 + 46 + 36 = 136.
        Frm1.ResultGenArray(101, 1) = Frm1.Result(3)
        ' Rows 101 to 107 share 3, 4, seven rows, with third positions 5, 6, 6, 7, 9, 12 and 13.
        Frm1.ResultGenArray(101, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(101, 3) = Frm1.Result(5)

        Frm1.ResultGenArray(101, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(101, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(101, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(102, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(102, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(102, 3) = Frm1.Result(6)

        Frm1.ResultGenArray(102, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(102, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(102, 6) = Frm1.Result(25)

        ' Rows 102 and 103 share 3, 4, 6, ordered by 8 before 24.
        Frm1.ResultGenArray(103, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(103, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(103, 3) = Frm1.Result(6)

        Frm1.ResultGenArray(103, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(103, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(103, 6) = Frm1.Result(30)

        ' Row 104 is the only row beginning 3, 4 with third position 7. It follows the pair at
        ' rows 102 and 103 because 7 exceeds their 6.
        Frm1.ResultGenArray(104, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(104, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(104, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(104, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(104, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(104, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(105, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(105, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(105, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(105, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(105, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(105, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(106, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(106, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(106, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(106, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(106, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(106, 6) = Frm1.Result(23)

        ' Row 107 is the last row beginning 3, 4. Its 13 in column 3 places it after row 106,
        ' whose column 3 is 12.
        Frm1.ResultGenArray(107, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(107, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(107, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(107, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(107, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(107, 6) = Frm1.Result(18)

        ' Rows 108 to 112 share 3, 5, five rows, with third positions 7, 8, 12, 12 and 14.
        Frm1.ResultGenArray(108, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(108, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(108, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(108, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(108, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(108, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(109, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(109, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(109, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(109, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(109, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(109, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(110, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(110, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(110, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(110, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(110, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(110, 6) = Frm1.Result(30)

        ' Rows 110 and 111 share 3, 5, 12, ordered by 13 before 22.
        Frm1.ResultGenArray(111, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(111, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(111, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(111, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(111, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(111, 6) = Frm1.Result(31)

        ' Row 112 closes the run beginning 3, 5 with third position 14. It ends at 20, the lowest
        ' column 6 value in rows 108 to 112.
        Frm1.ResultGenArray(112, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(112, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(112, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(112, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(112, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(112, 6) = Frm1.Result(20)

        ' Rows 113 to 118 share 3, 6, six rows, with third positions 7, 9, 11, 12, 14 and 20.
        ' Every one of them reads Result(25), in column 4, 5 or 6.
        Frm1.ResultGenArray(113, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(113, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(113, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(113, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(113, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(113, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(114, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(114, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(114, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(114, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(114, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(114, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(115, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(115, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(115, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(115, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(115, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(115, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(116, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(116, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(116, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(116, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(116, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(116, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(117, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(117, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(117, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(117, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(117, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(117, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(118, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(118, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(118, 3) = Frm1.Result(20)

        Frm1.ResultGenArray(118, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(118, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(118, 6) = Frm1.Result(26)

        ' Rows 119 to 123 share 3, 7, five rows, with third positions 8, 10, 12, 15 and 17. Rows
        ' 120 to 123 all read Result(28); row 119 does not.
        Frm1.ResultGenArray(119, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(119, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(119, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(119, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(119, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(119, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(120, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(120, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(120, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(120, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(120, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(120, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(121, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(121, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(121, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(121, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(121, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(121, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(122, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(122, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(122, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(122, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(122, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(122, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(123, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(123, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(123, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(123, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(123, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(123, 6) = Frm1.Result(31)

        ' Rows 124 to 127 share 3, 8, four rows, with third positions 9, 11, 16 and 21. All four
        ' read Result(21), which moves from column 5 to column 6 to column 4 to column 3 across
        ' them.
        Frm1.ResultGenArray(124, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(124, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(124, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(124, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(124, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(124, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(125, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(125, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(125, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(125, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(125, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(125, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(126, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(126, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(126, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(126, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(126, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(126, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(127, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(127, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(127, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(127, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(127, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(127, 6) = Frm1.Result(31)

        ' Rows 128 and 129 share 3, 9, and rows 130 and 131 share 3, 10. Rows 132 to 136 each
        ' stand alone, with second positions 11, 12, 14, 15 and 17.
        Frm1.ResultGenArray(128, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(128, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(128, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(128, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(128, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(128, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(129, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(129, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(129, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(129, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(129, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(129, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(130, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(130, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(130, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(130, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(130, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(130, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(131, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(131, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(131, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(131, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(131, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(131, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(132, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(132, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(132, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(132, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(132, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(132, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(133, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(133, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(133, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(133, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(133, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(133, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(134, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(134, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(134, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(134, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(134, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(134, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(135, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(135, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(135, 3) = Frm1.Result(24)

        Frm1.ResultGenArray(135, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(135, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(135, 6) = Frm1.Result(31)

        ' Row 136 closes the block led by 3 and ends with 30 and 31. Row 137 then starts at 4, 5,
        ' 6. The drop in every later column is expected, because column 1 has risen.
        Frm1.ResultGenArray(136, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(136, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(136, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(136, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(136, 5) = Frm1.Result(30)
        Frm1.ResultGenArray(136, 6) = Frm1.Result(31)

        ' Rows 137 to 165 lead with position 4, 29 rows. Running total: 136 + 29 = 165.
        Frm1.ResultGenArray(137, 1) = Frm1.Result(4)
        ' Rows 137 to 141 share 4, 5, five rows, with third positions 6, 7, 12, 16 and 17. No row
        ' in the block led by 4 has second position 8.
        Frm1.ResultGenArray(137, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(137, 3) = Frm1.Result(6)

        Frm1.ResultGenArray(137, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(137, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(137, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(138, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(138, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(138, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(138, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(138, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(138, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(139, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(139, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(139, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(139, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(139, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(139, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(140, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(140, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(140, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(140, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(140, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(140, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(141, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(141, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(141, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(141, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(141, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(141, 6) = Frm1.Result(25)

        ' Rows 142 to 145 share 4, 6, four rows, with third positions 9, 10, 11 and 13. Rows 142,
        ' 143 and 144 each read Result(14); row 145 does not.
        Frm1.ResultGenArray(142, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(142, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(142, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(142, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(142, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(142, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(143, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(143, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(143, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(143, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(143, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(143, 6) = Frm1.Result(19)

        Frm1.ResultGenArray(144, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(144, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(144, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(144, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(144, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(144, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(145, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(145, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(145, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(145, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(145, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(145, 6) = Frm1.Result(29)

        ' Rows 146 to 151 share 4, 7. These six rows form the largest run in the block led by 4.
        ' Their third positions run 8, 9, 11, 12, 17 and 20, and rows 147, 148, 149 and 151 all
        ' end in 31.
        Frm1.ResultGenArray(146, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(146, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(146, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(146, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(146, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(146, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(147, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(147, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(147, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(147, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(147, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(147, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(148, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(148, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(148, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(148, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(148, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(148, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(149, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(149, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(149, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(149, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(149, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(149, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(150, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(150, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(150, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(150, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(150, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(150, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(151, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(151, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(151, 3) = Frm1.Result(20)

        Frm1.ResultGenArray(151, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(151, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(151, 6) = Frm1.Result(31)

        ' Rows 152 to 154 share 4, 9, three rows. Row 152 contains two runs of consecutive
        ' positions, 9 to 11 and 30 to 31.
        Frm1.ResultGenArray(152, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(152, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(152, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(152, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(152, 5) = Frm1.Result(30)
        Frm1.ResultGenArray(152, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(153, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(153, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(153, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(153, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(153, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(153, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(154, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(154, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(154, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(154, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(154, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(154, 6) = Frm1.Result(29)

        ' Rows 155 and 156 share 4, 10, with third positions 11 and 15. Rows 157 and 158 share 4,
        ' 11, with third positions 12 and 18.
        Frm1.ResultGenArray(155, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(155, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(155, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(155, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(155, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(155, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(156, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(156, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(156, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(156, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(156, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(156, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(157, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(157, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(157, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(157, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(157, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(157, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(158, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(158, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(158, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(158, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(158, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(158, 6) = Frm1.Result(28)

        ' Row 159 alone begins 4, 12, and rows 160 and 161 share 4, 13. Rows 162 to 165 then stand
        ' alone, with second positions 15, 16, 19 and 22.
        Frm1.ResultGenArray(159, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(159, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(159, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(159, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(159, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(159, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(160, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(160, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(160, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(160, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(160, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(160, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(161, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(161, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(161, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(161, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(161, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(161, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(162, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(162, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(162, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(162, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(162, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(162, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(163, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(163, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(163, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(163, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(163, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(163, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(164, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(164, 2) = Frm1.Result(19)
        Frm1.ResultGenArray(164, 3) = Frm1.Result(22)

        Frm1.ResultGenArray(164, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(164, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(164, 6) = Frm1.Result(28)

        ' Row 165 closes the block led by 4. Its second position, 22, is the highest in that
        ' block, so it sorts last there.
        Frm1.ResultGenArray(165, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(165, 2) = Frm1.Result(22)
        Frm1.ResultGenArray(165, 3) = Frm1.Result(23)

        Frm1.ResultGenArray(165, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(165, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(165, 6) = Frm1.Result(30)

        ' Rows 166 to 191 lead with position 5, 26 rows. Running total: 165 + 26 = 191.
        Frm1.ResultGenArray(166, 1) = Frm1.Result(5)
        ' Rows 166 to 170 share 5, 6, five rows, with third positions 7, 8, 9, 10 and 18.
        Frm1.ResultGenArray(166, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(166, 3) = Frm1.Result(7)

        Frm1.ResultGenArray(166, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(166, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(166, 6) = Frm1.Result(21)

        Frm1.ResultGenArray(167, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(167, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(167, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(167, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(167, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(167, 6) = Frm1.Result(28)

        ' Row 168 ends at 17. That is the lowest column 6 value in rows 166 to 191, and no other
        ' row in that block ends at 17.
        Frm1.ResultGenArray(168, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(168, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(168, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(168, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(168, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(168, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(169, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(169, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(169, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(169, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(169, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(169, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(170, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(170, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(170, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(170, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(170, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(170, 6) = Frm1.Result(31)

        ' Rows 171 to 173 share 5, 7, and rows 174 and 175 share 5, 8. Rows 176 to 181 then share
        ' 5, 9; these six rows form the largest run in the block led by 5.
        Frm1.ResultGenArray(171, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(171, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(171, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(171, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(171, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(171, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(172, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(172, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(172, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(172, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(172, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(172, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(173, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(173, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(173, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(173, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(173, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(173, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(174, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(174, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(174, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(174, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(174, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(174, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(175, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(175, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(175, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(175, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(175, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(175, 6) = Frm1.Result(29)

        ' Row 176 is the row beginning 5, 9 whose third position, 10, is below the 11 of rows 177
        ' to 179, so it comes first in that run. Rows 180 and 181 follow with third positions 16
        ' and 19.
        Frm1.ResultGenArray(176, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(176, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(176, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(176, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(176, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(176, 6) = Frm1.Result(26)

        ' Rows 177, 178 and 179 all share 5, 9, 11, the longest run with one leading triple after
        ' rows 21 to 24. They are ordered by the fourth position: 14, 15, 24.
        Frm1.ResultGenArray(177, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(177, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(177, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(177, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(177, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(177, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(178, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(178, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(178, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(178, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(178, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(178, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(179, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(179, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(179, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(179, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(179, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(179, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(180, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(180, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(180, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(180, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(180, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(180, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(181, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(181, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(181, 3) = Frm1.Result(19)

        Frm1.ResultGenArray(181, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(181, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(181, 6) = Frm1.Result(26)

        ' Rows 182 to 184 share 5, 10, with third positions 12, 16 and 21. Rows 185 and 186 share
        ' 5, 11. Rows 187 to 189 stand alone, and rows 190 and 191 share 5, 17.
        Frm1.ResultGenArray(182, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(182, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(182, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(182, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(182, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(182, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(183, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(183, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(183, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(183, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(183, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(183, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(184, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(184, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(184, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(184, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(184, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(184, 6) = Frm1.Result(28)

        ' Rows 185 and 186 both end in 27 and both begin 5, 11. They differ first at column 3, 12
        ' against 18.
        Frm1.ResultGenArray(185, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(185, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(185, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(185, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(185, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(185, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(186, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(186, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(186, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(186, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(186, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(186, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(187, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(187, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(187, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(187, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(187, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(187, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(188, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(188, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(188, 3) = Frm1.Result(23)

        Frm1.ResultGenArray(188, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(188, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(188, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(189, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(189, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(189, 3) = Frm1.Result(20)

        Frm1.ResultGenArray(189, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(189, 5) = Frm1.Result(30)
        Frm1.ResultGenArray(189, 6) = Frm1.Result(31)

        ' Rows 190 and 191 share 5, 17 and are ordered by the third position, 19 before 21.
        Frm1.ResultGenArray(190, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(190, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(190, 3) = Frm1.Result(19)

        Frm1.ResultGenArray(190, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(190, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(190, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(191, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(191, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(191, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(191, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(191, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(191, 6) = Frm1.Result(26)

        ' Rows 192 to 210 lead with position 6, 19 rows. Running total: 191 + 19 = 210.
        Frm1.ResultGenArray(192, 1) = Frm1.Result(6)
        ' Rows 192 to 196 share 6, 7, five rows, with third positions 8, 10, 11, 11 and 19.
        Frm1.ResultGenArray(192, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(192, 3) = Frm1.Result(8)

        Frm1.ResultGenArray(192, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(192, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(192, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(193, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(193, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(193, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(193, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(193, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(193, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(194, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(194, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(194, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(194, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(194, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(194, 6) = Frm1.Result(30)

        ' Rows 194 and 195 share 6, 7, 11, ordered by 15 before 18.
        Frm1.ResultGenArray(195, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(195, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(195, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(195, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(195, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(195, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(196, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(196, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(196, 3) = Frm1.Result(19)

        Frm1.ResultGenArray(196, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(196, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(196, 6) = Frm1.Result(27)

        ' Rows 197 to 201 share 6, 8, five rows, with third positions 9, 10, 13, 15 and 17. Rows
        ' 197, 198, 200 and 201 read Result(28); row 199 does not.
        Frm1.ResultGenArray(197, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(197, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(197, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(197, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(197, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(197, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(198, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(198, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(198, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(198, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(198, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(198, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(199, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(199, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(199, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(199, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(199, 5) = Frm1.Result(30)
        Frm1.ResultGenArray(199, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(200, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(200, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(200, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(200, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(200, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(200, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(201, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(201, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(201, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(201, 4) = Frm1.Result(28)
        Frm1.ResultGenArray(201, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(201, 6) = Frm1.Result(31)

        ' Rows 202 to 204 share 6, 9, with third positions 11, 17 and 20. Rows 202 and 203 both
        ' end in 30.
        Frm1.ResultGenArray(202, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(202, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(202, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(202, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(202, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(202, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(203, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(203, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(203, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(203, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(203, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(203, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(204, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(204, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(204, 3) = Frm1.Result(20)

        Frm1.ResultGenArray(204, 4) = Frm1.Result(27)
        Frm1.ResultGenArray(204, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(204, 6) = Frm1.Result(31)

        ' From row 205 to row 210 each row has its own second position: 10, 11, 12, 13, 16 and 18.
        Frm1.ResultGenArray(205, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(205, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(205, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(205, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(205, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(205, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(206, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(206, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(206, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(206, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(206, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(206, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(207, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(207, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(207, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(207, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(207, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(207, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(208, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(208, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(208, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(208, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(208, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(208, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(209, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(209, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(209, 3) = Frm1.Result(22)

        Frm1.ResultGenArray(209, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(209, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(209, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(210, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(210, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(210, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(210, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(210, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(210, 6) = Frm1.Result(30)

        ' Rows 211 to 224 lead with position 7, 14 rows. Running total: 210 + 14 = 224.
        Frm1.ResultGenArray(211, 1) = Frm1.Result(7)
        ' Rows 211 to 214 share 7, 8, four rows, with third positions 9, 10, 11 and 13. All four
        ' read Result(25).
        Frm1.ResultGenArray(211, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(211, 3) = Frm1.Result(9)

        Frm1.ResultGenArray(211, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(211, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(211, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(212, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(212, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(212, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(212, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(212, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(212, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(213, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(213, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(213, 3) = Frm1.Result(11)

        Frm1.ResultGenArray(213, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(213, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(213, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(214, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(214, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(214, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(214, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(214, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(214, 6) = Frm1.Result(31)

        ' Rows 215 to 217 share 7, 9, with third positions 13, 14 and 15 in sequence.
        Frm1.ResultGenArray(215, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(215, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(215, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(215, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(215, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(215, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(216, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(216, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(216, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(216, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(216, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(216, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(217, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(217, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(217, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(217, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(217, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(217, 6) = Frm1.Result(30)

        ' Rows 218 and 219 stand alone, with second positions 10 and 11. Rows 220 and 221 share 7,
        ' 12, rows 222 and 223 share 7, 13, and row 224 ends the block with 7, 14.
        Frm1.ResultGenArray(218, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(218, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(218, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(218, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(218, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(218, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(219, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(219, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(219, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(219, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(219, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(219, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(220, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(220, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(220, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(220, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(220, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(220, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(221, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(221, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(221, 3) = Frm1.Result(20)

        Frm1.ResultGenArray(221, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(221, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(221, 6) = Frm1.Result(30)

        ' Rows 222 and 223 have four positions in common, 7, 13, 22 and 23, though only the first
        ' two begin both rows. They are ordered at column 3, 16 before 17.
        Frm1.ResultGenArray(222, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(222, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(222, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(222, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(222, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(222, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(223, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(223, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(223, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(223, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(223, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(223, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(224, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(224, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(224, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(224, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(224, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(224, 6) = Frm1.Result(29)

        ' Rows 225 to 237 lead with position 8, 13 rows. Running total: 224 + 13 = 237.
        Frm1.ResultGenArray(225, 1) = Frm1.Result(8)
        ' Rows 225 to 237 group by second position. Positions 9, 10, 11 and 12 each have two rows,
        ' 13 has one, 14 has three and 15 has one.
        Frm1.ResultGenArray(225, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(225, 3) = Frm1.Result(10)

        Frm1.ResultGenArray(225, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(225, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(225, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(226, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(226, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(226, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(226, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(226, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(226, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(227, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(227, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(227, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(227, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(227, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(227, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(228, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(228, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(228, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(228, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(228, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(228, 6) = Frm1.Result(29)

        ' Rows 229 and 230 share 8, 11, with third positions 13 and 14. Rows 231 and 232 share 8,
        ' 12, with third positions 14 and 17.
        Frm1.ResultGenArray(229, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(229, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(229, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(229, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(229, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(229, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(230, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(230, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(230, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(230, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(230, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(230, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(231, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(231, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(231, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(231, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(231, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(231, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(232, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(232, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(232, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(232, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(232, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(232, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(233, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(233, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(233, 3) = Frm1.Result(19)

        Frm1.ResultGenArray(233, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(233, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(233, 6) = Frm1.Result(29)

        ' Rows 234 to 236 share 8, 14, with third positions 15, 20 and 21. Rows 235 and 236 both
        ' read Result(24), in column 5 and column 4.
        Frm1.ResultGenArray(234, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(234, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(234, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(234, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(234, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(234, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(235, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(235, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(235, 3) = Frm1.Result(20)

        Frm1.ResultGenArray(235, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(235, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(235, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(236, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(236, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(236, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(236, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(236, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(236, 6) = Frm1.Result(28)

        ' Row 237 holds four consecutive positions, 15, 16, 17 and 18, in columns 2 to 5, then
        ' jumps to 31 in column 6.
        Frm1.ResultGenArray(237, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(237, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(237, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(237, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(237, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(237, 6) = Frm1.Result(31)

        ' Rows 238 to 245 lead with position 9, 8 rows. Running total: 237 + 8 = 245.
        Frm1.ResultGenArray(238, 1) = Frm1.Result(9)
        ' Rows 238 and 239 share 9, 10, and rows 241 and 242 share 9, 13. Rows 240, 243, 244 and
        ' 245 each have their own second position: 11, 15, 16 and 19.
        Frm1.ResultGenArray(238, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(238, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(238, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(238, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(238, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(239, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(239, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(239, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(239, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(239, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(239, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(240, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(240, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(240, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(240, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(240, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(240, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(241, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(241, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(241, 3) = Frm1.Result(14)

        Frm1.ResultGenArray(241, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(241, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(241, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(242, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(242, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(242, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(242, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(242, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(242, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(243, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(243, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(243, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(243, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(243, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(243, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(244, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(244, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(244, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(244, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(244, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(244, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(245, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(245, 2) = Frm1.Result(19)
        Frm1.ResultGenArray(245, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(245, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(245, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(245, 6) = Frm1.Result(28)

        ' Rows 246 to 253 lead with position 10, 8 rows. Running total: 245 + 8 = 253.
        Frm1.ResultGenArray(246, 1) = Frm1.Result(10)
        ' Rows 246 to 248 share 10, 11, with third positions 12, 13 and 15. Row 246 is made of two
        ' runs of three consecutive positions, 10 to 12 and 18 to 20.
        Frm1.ResultGenArray(246, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(246, 3) = Frm1.Result(12)

        Frm1.ResultGenArray(246, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(246, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(246, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(247, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(247, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(247, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(247, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(247, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(247, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(248, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(248, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(248, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(248, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(248, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(248, 6) = Frm1.Result(26)

        ' Rows 249 and 250 share 10, 12 and are ordered by the third position, 13 before 17. Both
        ' read Result(19) in column 4.
        Frm1.ResultGenArray(249, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(249, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(249, 3) = Frm1.Result(13)

        Frm1.ResultGenArray(249, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(249, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(249, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(250, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(250, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(250, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(250, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(250, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(250, 6) = Frm1.Result(24)

        ' Row 251 is the only row beginning 10, 14. It sits between the pair beginning 10, 12 and
        ' the pair beginning 10, 18 because 14 lies between 12 and 18.
        Frm1.ResultGenArray(251, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(251, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(251, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(251, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(251, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(251, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(252, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(252, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(252, 3) = Frm1.Result(22)

        Frm1.ResultGenArray(252, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(252, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(252, 6) = Frm1.Result(29)

        ' Rows 252 and 253 share four positions, 10, 18, 22, 24, the longest common start in the
        ' table. They differ only in columns 5 and 6, 25 and 29 against 27 and 30, and are ordered
        ' by column 5.
        Frm1.ResultGenArray(253, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(253, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(253, 3) = Frm1.Result(22)

        Frm1.ResultGenArray(253, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(253, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(253, 6) = Frm1.Result(30)

        ' Rows 254 to 259 lead with position 11, 6 rows. Running total: 253 + 6 = 259.
        Frm1.ResultGenArray(254, 1) = Frm1.Result(11)
        ' Rows 254 to 259 have second positions 12, 13, 13, 14, 16 and 17, so only rows 255 and
        ' 256 share their opening two positions.
        Frm1.ResultGenArray(254, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(254, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(254, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(254, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(254, 6) = Frm1.Result(26)

        ' Rows 255 and 256 have four positions in common, 11, 13, 27 and 28, though only 11, 13
        ' begins both rows. They are ordered at column 3, 16 before 25.
        Frm1.ResultGenArray(255, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(255, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(255, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(255, 4) = Frm1.Result(27)
        Frm1.ResultGenArray(255, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(255, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(256, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(256, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(256, 3) = Frm1.Result(25)

        Frm1.ResultGenArray(256, 4) = Frm1.Result(27)
        Frm1.ResultGenArray(256, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(256, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(257, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(257, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(257, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(257, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(257, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(257, 6) = Frm1.Result(30)

        Frm1.ResultGenArray(258, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(258, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(258, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(258, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(258, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(258, 6) = Frm1.Result(27)

        ' Row 259 closes the block led by 11. Its second position, 17, is the highest in that
        ' block.
        Frm1.ResultGenArray(259, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(259, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(259, 3) = Frm1.Result(19)

        Frm1.ResultGenArray(259, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(259, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(259, 6) = Frm1.Result(29)

        ' Rows 260 to 266 lead with position 12, 7 rows. Running total: 259 + 7 = 266.
        Frm1.ResultGenArray(260, 1) = Frm1.Result(12)
        ' Rows 260 to 266 have second positions 14, 15, 16, 16, 17, 18 and 20. Only rows 262 and
        ' 263 share their opening two positions, 12, 16, and they are ordered by column 3, 24
        ' before 27.
        Frm1.ResultGenArray(260, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(260, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(260, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(260, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(260, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(261, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(261, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(261, 3) = Frm1.Result(16)

        Frm1.ResultGenArray(261, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(261, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(261, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(262, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(262, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(262, 3) = Frm1.Result(24)

        Frm1.ResultGenArray(262, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(262, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(262, 6) = Frm1.Result(29)

        ' Row 263 ends with 29, 30 and 31. Columns 4 to 6 can never hold anything higher, because
        ' column 4 is at most 29 when columns 5 and 6 must still rise within 31.
        Frm1.ResultGenArray(263, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(263, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(263, 3) = Frm1.Result(27)

        Frm1.ResultGenArray(263, 4) = Frm1.Result(29)
        Frm1.ResultGenArray(263, 5) = Frm1.Result(30)
        Frm1.ResultGenArray(263, 6) = Frm1.Result(31)

        ' Row 264 begins 12, 17 and sorts after row 263 at column 2, 17 against 16, even though
        ' row 263's later columns are higher.
        Frm1.ResultGenArray(264, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(264, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(264, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(264, 4) = Frm1.Result(27)
        Frm1.ResultGenArray(264, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(264, 6) = Frm1.Result(29)

        Frm1.ResultGenArray(265, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(265, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(265, 3) = Frm1.Result(22)

        Frm1.ResultGenArray(265, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(265, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(265, 6) = Frm1.Result(27)

        ' Row 266 is the last row led by 12. Its second position, 20, is the highest in that
        ' block.
        Frm1.ResultGenArray(266, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(266, 2) = Frm1.Result(20)
        Frm1.ResultGenArray(266, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(266, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(266, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(266, 6) = Frm1.Result(28)

        ' Rows 267 to 269 lead with position 13, 3 rows. Running total: 266 + 3 = 269.
        Frm1.ResultGenArray(267, 1) = Frm1.Result(13)
        ' Rows 267 to 269 all begin 13, 14 and are ordered by the third position: 15, 17, 21.
        Frm1.ResultGenArray(267, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(267, 3) = Frm1.Result(15)

        Frm1.ResultGenArray(267, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(267, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(267, 6) = Frm1.Result(27)

        ' Row 268 reads Result(31), while rows 267 and 269 do not; row 269 ends at 30.
        Frm1.ResultGenArray(268, 1) = Frm1.Result(13)
        Frm1.ResultGenArray(268, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(268, 3) = Frm1.Result(17)

        Frm1.ResultGenArray(268, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(268, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(268, 6) = Frm1.Result(31)

        Frm1.ResultGenArray(269, 1) = Frm1.Result(13)
        Frm1.ResultGenArray(269, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(269, 3) = Frm1.Result(21)

        Frm1.ResultGenArray(269, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(269, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(269, 6) = Frm1.Result(30)

        ' Row 270 is the only row led by position 14.
        Frm1.ResultGenArray(270, 1) = Frm1.Result(14)
        Frm1.ResultGenArray(270, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(270, 3) = Frm1.Result(19)

        ' Row 270's columns 3 to 5, 19, 20 and 21, are consecutive positions. It is the last row
        ' before the single rows that begin with 15, 17 and 18.
        Frm1.ResultGenArray(270, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(270, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(270, 6) = Frm1.Result(31)

        ' Rows 271 and 272 are led by position 15, ordered by 16 before 19. No row is led by
        ' position 16.
        Frm1.ResultGenArray(271, 1) = Frm1.Result(15)
        ' Rows 271 and 272 both read Result(25) in column 5. Row 271 reads position 16 in column
        ' 2; that position appears in many tickets but leads none.
        Frm1.ResultGenArray(271, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(271, 3) = Frm1.Result(18)

        Frm1.ResultGenArray(271, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(271, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(271, 6) = Frm1.Result(28)

        ' Row 272 ends at 29 and row 271 at 28. Both stay below 31, and row 272's 24 in column 4
        ' is the highest column 4 value in rows 270 to 272.
        Frm1.ResultGenArray(272, 1) = Frm1.Result(15)
        Frm1.ResultGenArray(272, 2) = Frm1.Result(19)
        Frm1.ResultGenArray(272, 3) = Frm1.Result(20)

        Frm1.ResultGenArray(272, 4) = Frm1.Result(24)
        Frm1.ResultGenArray(272, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(272, 6) = Frm1.Result(29)

        ' Row 273 is the only row led by position 17.
        Frm1.ResultGenArray(273, 1) = Frm1.Result(17)
        Frm1.ResultGenArray(273, 2) = Frm1.Result(20)
        Frm1.ResultGenArray(273, 3) = Frm1.Result(22)

        ' Row 273, led by 17, reads 20 and 22 in columns 2 and 3. With no row led by 16, it
        ' follows directly after the rows led by 15.
        Frm1.ResultGenArray(273, 4) = Frm1.Result(26)
        Frm1.ResultGenArray(273, 5) = Frm1.Result(28)
        Frm1.ResultGenArray(273, 6) = Frm1.Result(29)

        ' Row 274 is the only row led by position 18. No row is led by positions 19, 20 or 21.
        Frm1.ResultGenArray(274, 1) = Frm1.Result(18)
        Frm1.ResultGenArray(274, 2) = Frm1.Result(19)
        Frm1.ResultGenArray(274, 3) = Frm1.Result(20)

        ' Row 274 opens with 18, 19, 20, so its column 3 is exactly two above its column 1, the
        ' smallest gap any row can have between those columns.
        Frm1.ResultGenArray(274, 4) = Frm1.Result(25)
        Frm1.ResultGenArray(274, 5) = Frm1.Result(26)
        Frm1.ResultGenArray(274, 6) = Frm1.Result(30)

        ' Row 275 is the last ticket and the highest-sorting one, led by position 22. Its row
        ' index is why the ReDim needs an upper bound of at least 275. Counting the leading blocks
        ' gives 54, 46, 36, 29, 26, 19, 14, 13, 8, 8, 6, 7, 3, 1, 2, 1, 1 and 1, which sum to 275.
        ' The rows strictly increase from the first to this one, so no ticket appears twice.
        ' Keeping that order when editing places any duplicate right next to its twin.
        Frm1.ResultGenArray(275, 1) = Frm1.Result(22)
        ' With tickets = 273, the ReDim bounds stop at row 274, so the write to (275, 1) on the
        ' line before this one is the first out of range. Rows 1 to 274 are then already filled,
        ' and row 275 never is.
        Frm1.ResultGenArray(275, 2) = Frm1.Result(23)
        Frm1.ResultGenArray(275, 3) = Frm1.Result(24)

        ' No row is led by any of positions 23 to 31. Row 275, which begins 22, 23, 24, is the
        ' only ticket whose lowest position exceeds 18.
        Frm1.ResultGenArray(275, 4) = Frm1.Result(28)
        Frm1.ResultGenArray(275, 5) = Frm1.Result(29)
        Frm1.ResultGenArray(275, 6) = Frm1.Result(30)


    End Sub
End Class
