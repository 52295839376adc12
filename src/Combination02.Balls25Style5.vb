Partial Public Class Combination02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Frm1.ResultGenArray with the 206 fixed tickets, each built from Frm1.Result(1) to
    ''' Frm1.Result(25). It only fills the array; nothing is drawn or shown here. Frm1.Result must
    ''' have an upper bound of at least 25, because index 25 is read; index 0 is never read. Any
    ''' entry left unset in Result goes into the tickets as whatever default value it holds.
    ''' </summary>
    Public Sub showText25_5(ByVal tickets As Int16)
        ' The counter starts at 0, and every block increments it before writing. So the first
        ' ticket lands in row 1 and row 0 is never written.
        Dim i As Int32 = 0

        ' ReDim without Preserve throws away the earlier table, so every call rebuilds the whole
        ' table. Both bounds are upper bounds. With tickets = 206 the array has rows 0..207 and
        ' columns 0..7, and only rows 1..206 and columns 1..6 get filled. Row 0, row 207, column 0
        ' and column 7 keep the element type's default value. The last row written is 206, so
        ' tickets must be at least 205. With less, an IndexOutOfRangeException is thrown partway
        ' through. The array has already been replaced by then, so the caller is left with a
        ' partly filled table. tickets is Int16, but adding the Integer literal 1 widens the sum
        ' to Integer, so tickets + 1 can't overflow Int16.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Each block that follows is one ticket: a bump of the row counter, then six slots copied
        ' from Result. The six Result indices in every row are in ascending order. So if Result is
        ' held in ascending order, each ticket's numbers come out ascending too. The rows are
        ' sorted in lexicographic order of their index lists. Keep that order if a row is added or
        ' changed, so the table stays easy to check by eye. No check is made for repeats: if two
        ' Result entries are equal, tickets holding both indices show the same number twice.
        i += 1
        ' Worked example for this row: if Result(1..25) held the values 1 to 25 in slot order,
        ' this ticket would read 1 2 3 7 11 15.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        ' Slot k of a ticket is always written to column k of ResultGenArray. Slots 2 to 6 of row
        ' 1 work like slot 1: a plain copy of one Result entry by a fixed index, with no
        ' arithmetic or lookup. So the table's column order is exactly the order of the index
        ' lists in the code.
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(11)
        ' Index 15 is the highest index row 1 reads. A Result array with an upper bound anywhere
        ' from 15 to 23 gets through row 1 without error and first fails inside row 2, which is
        ' the first block to read Result(20), Result(24) and Result(25).
        Frm1.ResultGenArray(i, 6) = Frm1.Result(15)

        ' The index lists are the covering pattern itself. Changing any single index changes which
        ' combinations of the chosen numbers the set covers. Adding or removing a block changes
        ' the row count, which the tickets argument must then match.
        i += 1
        ' Worked trace for a short Result array: with an upper bound of 23, row 1 is written
        ' whole. Row 2 then writes slots 1 to 4 (indices 1, 2, 3 and 20) and throws when it reads
        ' Result(24). Slots 5 and 6 of row 2 and every later row keep their defaults.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 3 and 4 both open with indices 1, 2 and 5 and part ways in their last three slots:
        ' 13, 19, 23 against 22, 24, 25. The two tickets therefore share three numbers of the
        ' chosen set and no more.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Row 4 ends with 22, 24 and 25, like row 7, which differs only in slot 3 (11 instead of
        ' 5). Worked example: if Result(k) held 2k, this ticket would read 2 4 10 44 48 50.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Row 5 puts the indices 20, 22 and 25 after 1, 2 and 7. The same three also sit together
        ' in rows 26, 28, 40 and 49. Each block carries its own literal indices, so changing one
        ' of these rows leaves the others as they are.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Within the rows that hold both Result(1) and Result(2), slot 3 climbs 3, 3, 5, 5, 7, 8,
        ' 11, 13, 15, 19, 20 over rows 1 to 11. A new row starting with 1 and 2 goes wherever its
        ' third index fits this sequence, and ties are broken by the later slots.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        ' Worked example with shifted values: if Result(k) held k + 4, so that the chosen numbers
        ' run from 5 to 29, this ticket would read 5 6 15 26 28 29. The order of the slots carries
        ' through from the order of Result, whatever values it holds.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 8 and 9 differ only in slot 3 (index 13 against 15), and both end with 20, 22 and
        ' 24. They share five of their six numbers. Row 9 follows row 8 because 15 sorts after 13.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Row 10 reads indices 19, 20, 22 and 25 in slots 3 to 6. Four of the six numbers come
        ' from the top third of Result, a pattern that rows 2, 4, 7 and 11 of this first group
        ' share.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Row 11 is the last ticket that holds both Result(1) and Result(2). Every later row led
        ' by Result(1) has a second index of at least 3, so by the ascending order of the index
        ' lists none of them can include Result(2).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' The rows with Result(1) in first place run from 1 to 51, the largest group. The pairing
        ' with Result(3) starts here.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 12 and 13 both start with indices 1, 3 and 4 and differ in every slot after that:
        ' 5, 16, 23 against 17, 20, 22. Row 12 comes first because 5 sorts before 17 in slot 4.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        ' Rows 14 to 16 all hold Result(1), Result(3) and Result(5). Their fourth slots step 6, 8,
        ' 9, and this step alone sets their order. The fifth and sixth slots (14 22, 15 24, 19 25)
        ' play no part in the ordering.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Worked example: if Result(k) held 3k, row 16 would read 3 9 15 27 57 75. With the
        ' indices 1, 3, 5, 9, 19 and 25 and ascending values in Result, the written ticket is
        ' ascending as well.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 17 to 21 each take one row per third index (6, 7, 8, 10, 10). Only index 10 appears
        ' twice, in rows 20 and 21, and those two are then ordered by slot 4 (12 before 17).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(18)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(20)

        ' Row 19 holds indices 8, 11, 13 and 19. The trio 11, 13 and 19 turns up again with other
        ' partners in rows 55, 111 and 115, so these tickets overlap in at least three numbers.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(20)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 22 to 30 are the nine tickets that hold Result(1) with Result(4) in slot 2. None of
        ' them includes Result(2) or Result(3), since their lists run upward from 4.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        ' Rows 24 and 25 share indices 1, 4 and 12 and split from slot 4 on: 14, 15, 18 against
        ' 17, 20, 25. Row 24 comes first on the strength of 14 against 17.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(18)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 26 and 28 differ only in slot 3 (14 against 16) and otherwise read 1, 4, 20, 22,
        ' 25. Row 27 sits between them because its third index, 15, sorts between 14 and 16.
        ' Moving a row out of this order changes nothing in the output except the row positions,
        ' which callers reading fixed rows would see.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 29 and 30 share indices 1, 4, 17 and 25 and differ only in slots 4 and 5 (18 22
        ' against 20 23). Row 30 also matches row 25 in five places: 1, 4, 17, 20 and 25.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 31 to 36 are the six tickets pairing Result(1) with Result(5). Worked example: if
        ' Result(k) held k, row 31 would read 1 5 6 12 15 17. Its largest index is 17, which makes
        ' it one of the rows that never reach the top eight entries of Result.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(17)

        ' Rows 32 and 33 both start with indices 1, 5 and 7 and then take 8, 13, 22 against 9, 15,
        ' 23. In every slot from 4 to 6 row 33 has the higher index, so the order would not change
        ' whichever later slot broke the tie.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 34 and 35 share indices 1, 5 and 10. They split in slot 4 (12 against 14), which
        ' fixes their order, and they differ again in slots 5 and 6 (16 25 against 15 23).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Row 36 is the last ticket holding Result(1) and Result(5). It is also the only row in
        ' the Result(1) group whose second index is 5 and whose third index is above 10.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        ' Rows 37 to 40 are the four tickets pairing Result(1) with Result(6). Their third slots
        ' run 13, 14, 15, 17, which is the sorted order, with no two rows sharing a third index.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Row 40 holds indices 17, 20, 22 and 25, a set that also appears whole in rows 49, 142
        ' and 144. Worked example: if Result(k) held k + 10, this ticket would read 11 16 27 30 32
        ' 35.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 41 and 42 are the two tickets that hold Result(1) with Result(7). They share only
        ' those two indices: row 41 goes on with 8, 11, 23 and 25, and row 42 with 18, 19, 21 and
        ' 24.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 43 and 44 pair Result(1) with Result(8). Row 43 reads indices 15, 19, 20 and 23 in
        ' its upper slots, and row 44 reads 20, 22, 24 and 25. So they share indices 1, 8 and 20.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' The four indices 20, 22, 24 and 25 sit together in rows 44, 47, 87 and 88. Rows 44 and
        ' 47 differ only in slot 2 (8 against 9), and rows 87 and 88 differ only in slot 2 as well
        ' (18 against 20).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 45 to 47 hold Result(1) with Result(9). Rows 45 and 46 share a third index too (11)
        ' and are ordered by slot 4, where 13 comes before 15.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 48 and 49 pair Result(1) with Result(10). Rows 50 and 51 are the only rows of the
        ' Result(1) group whose second index is above 10 (12 and 13). They close the group in that
        ' order.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Row 50 reads three indices in a row, 21, 22 and 23, in its last slots. Worked example:
        ' if Result held the values 4 to 28 in slot order, this ticket would read 4 15 16 24 25
        ' 26.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' This is row 51, the last row led by Result(1).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        ' Rows 52 to 88 (37 tickets) are led by Result(2). No row in this group includes
        ' Result(1).
        i += 1
        ' Rows 1 to 51 are led by Result(1), every later row starts at index 2 or above, and every
        ' index list is ascending. Together these mean Result(1) appears in exactly 51 tickets,
        ' all of them in rows 1 to 51.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 52 to 56 are the five tickets that pair Result(2) with Result(3). Rows 52 and 53
        ' also share index 5 and split in slot 4 (7 against 13).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Row 55 holds indices 3, 11, 13, 18 and 19 after index 2. The same five indices, with 9
        ' in place of 2, make up row 115, so the two tickets agree in five numbers.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        ' The pairing of Result(2) with Result(4) starts here at row 57.
        i += 1
        ' Row 57 ends with index 10, the smallest last-slot index of any row in the table, and all
        ' six of its indices lie in the range 2 to 10. Row 58, which ends with 11, is the only
        ' other row whose last slot is below 14.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(10)

        ' Rows 57 to 59 all hold indices 2, 4 and 6. Rows 57 and 58 also share index 10, so they
        ' agree in four numbers. Row 59 breaks away with 19 and 24 in its last two slots.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(11)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 60 to 63 form a small grid. Slots 3 and 4 take either {7, 8} or {9, 11}, slots 5
        ' and 6 take either {12, 17} or {14, 16}, and the four combinations appear in sorted
        ' order. Rows 69 to 72 repeat the shape with index 6 in slot 2 and the pairs {12, 14} and
        ' {16, 17}.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(17)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(16)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(17)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(16)

        ' Rows 64 and 65 end with 19, 24 and take {12, 17} or {14, 16} before that. Rows 73 and 74
        ' do the same with {12, 14} or {16, 17}, and rows 83 and 84 with {12, 16} or {14, 17}.
        ' Editing one of these rows breaks the match with its partner.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 66 to 68 are the three tickets pairing Result(2) with Result(5). Their third
        ' indices are 7, 8 and 15, and 7 and 8 are also the first two entries of the {7, 8} pair
        ' used in the grids nearby.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(20)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        ' Rows 69 to 74 are the six tickets holding Result(2) with Result(6). Worked example: if
        ' Result(k) held k, row 69 would read 2 6 7 8 12 14, and row 70 would read 2 6 7 8 16 17.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(14)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(17)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(14)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(17)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Row 75 ends with 19, 24, as do rows 59, 64, 65, 73, 74, 83 and 84, all of them in the
        ' Result(2) group. Unlike the grid rows, it holds both 7 and 8 together with 9.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 76 and 77 share 2, 7, 8 and 10 and then split as {12, 16} against {14, 17}. The
        ' same split closes rows 81 and 82, rows 182 and 183, rows 187 and 188, and rows 190 to
        ' 193.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(16)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(17)

        ' Rows 78 and 79 are the last two tickets holding Result(2) with Result(7). They share
        ' index 13 as well, in slot 4 of row 78 and slot 3 of row 79.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Row 80 is the only ticket in the Result(2) group whose second index is 8. Worked
        ' example: if Result(k) held 2k, it would read 4 16 18 26 30 50.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 81 and 82 share indices 2, 9, 10 and 11 and differ only in their last two slots,
        ' {12, 16} against {14, 17}. That is the same split as rows 76 and 77.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(16)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(17)

        ' Rows 83 and 84 both lead with 2 and 10 and end with 19 and 24. Only slots 3 and 4 tell
        ' them apart, 12 16 against 14 17.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 85 and 86 share indices 2, 11 and 23. Row 85 keeps 23 in slot 5 and row 86 keeps it
        ' there too, so the shared number stays in the same column of the table in both tickets.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 87 and 88 share five indices, 2, 20, 22, 24 and 25, and differ only in slot 2 (18
        ' against 20). Row 87 comes first because 18 sorts before 20.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Row 88 is the last row led by Result(2).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 89 to 121 (33 tickets) are led by Result(3). None of them includes Result(1) or
        ' Result(2).
        i += 1
        ' Rows 89 to 93 are the five tickets pairing Result(3) with Result(4). Worked example: if
        ' Result(k) held k, row 89 would read 3 4 5 12 17 21.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(18)

        ' Rows 92 and 93 share indices 3, 4 and 14. Row 91 before them and row 92 also share 13,
        ' which is why row 91 (third index 12) sorts ahead of both.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        ' Rows 94 to 99 are the six tickets holding Result(3) with Result(5). Their third indices
        ' run 6, 7, 8, 10, 10, 11, and rows 97 and 98 are ordered by slot 4 (13 before 14).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(16)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        ' Rows 97 and 98 share indices 3, 5 and 10. Row 97 goes on with 13, 17, 22 and row 98 with
        ' 14, 21, 23, so the pair overlap in three numbers.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' This block is row 100. It and the two blocks after it (rows 101 and 102) all start with
        ' indices 3, 6, 12 and 13 and differ only in slots 5 and 6: 14 18, 16 20 and 17 18. Rows
        ' 100 to 106 are the seven tickets holding Result(3) with Result(6).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(18)

        ' Rows 103 to 105 share the first four indices 3, 6, 12 and 13 and differ only in the last
        ' two. They are distinct tickets, not a repeated row.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(20)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(18)

        ' Row 103 holds 3, 6, 12, 16, 18 and 21, and row 104 holds 3, 6, 13, 16, 18 and 22. They
        ' share indices 3, 6, 16 and 18, and row 103 sorts first on slot 3 (12 before 13).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        ' This row differs from the one before it only in the last index (23 against 22). Both are
        ' separate tickets in the pattern.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Row 106 closes the Result(3) with Result(6) run. Worked example: if Result(k) held k +
        ' 1, it would read 4 7 18 21 22 24.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 107 to 109 are the three tickets holding Result(3) with Result(7). Rows 107 and 108
        ' share index 8 as well, and split in slot 4 (11 against 20).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(18)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 110 to 114 hold Result(3) with Result(8), and rows 110 to 113 also share index 11.
        ' Rows 110 and 111 share 13 on top of that, and split in slot 5 (18 against 19).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        ' Rows 112 and 113 share five indices, 3, 8, 11, 18 and 19: row 112 adds 15 and row 113
        ' adds 25. Row 114 keeps 3, 8, 18 and 19 but drops 11.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(20)

        ' Rows 115 to 117 hold Result(3) with Result(9). Rows 115 and 116 share index 11, and row
        ' 117 has 15 in slot 3.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Row 118 holds 3, 10, 12, 13, 16 and 18, which matches row 91 in five places (3, 12, 13,
        ' 16, 18). The indices 12, 13, 16 and 18 also appear together in rows 176 and 177.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(18)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        ' Rows 120 and 121 are the last two tickets led by Result(3), with second indices 12 and
        ' 14. Both end with index 25.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 122 to 144 (23 tickets) are led by Result(4).
        i += 1
        ' Rows 122 to 125 are the four tickets pairing Result(4) with Result(5). By the sort
        ' order, no row in the Result(4) group can include Result(1), Result(2) or Result(3).
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(20)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        ' Rows 124 and 125 share 4, 5 and 15. Row 125 also matches row 146 (5, 6, 14, 15, 21, 23)
        ' in five places: 5, 14, 15, 21 and 23.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 126 to 131 all start with Result(4) and Result(6). They differ only in the later
        ' indices.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Each of rows 126 to 129 holds 4, 6 and 10, one of 7 or 8, and one of 9 or 11. The last
        ' index is 24 when 7 goes with 9 or 8 goes with 11, and 19 otherwise. Rows 126 (7, 9, 24)
        ' and 127 (7, 11, 19) follow that rule.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 130 and 131 finish the Result(4) with Result(6) run. Both hold 10 in slot 3, and
        ' they are ordered by slot 4 (12 before 14).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(17)

        ' Rows 132 to 139 make a 2 by 2 by 2 grid. Each row has one of 7 or 8, one of 9 or 11, and
        ' the pair {12, 17} or {14, 16}. The last index is 24 when 7 goes with 9 or 8 goes with
        ' 11, and 19 otherwise. Changing one row breaks that pairing.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Worked check of the grid rule: row 134 has 7 with 11, so it ends with 19, and row 138
        ' has 8 with 11, so it ends with 24. If Result(k) held k, row 134 would read 4 7 11 12 17
        ' 19.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 140 to 144 are the last five tickets led by Result(4), and each has a second index
        ' of 12 or more. None of them holds any index from 5 to 11.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 142 and 144 share five indices, 4, 17, 20, 22 and 25, and differ only in their
        ' third slot (13 against 21). Row 143 sits between them because its second index, 16,
        ' sorts between 13 and 17.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 145 to 167 (23 tickets) are led by Result(5).
        i += 1
        ' Rows 145 to 147 are the three tickets pairing Result(5) with Result(6). Rows 145 and 147
        ' also share 25 in slot 6, and row 146 ends with 23.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Row 149 and the three blocks after it (rows 150 to 152) all hold Result(5), Result(7)
        ' and Result(9). Row 153 keeps 5 and 7 but takes 11 instead of 9. Worked example: if
        ' Result(k) held k, row 149 would read 5 7 9 13 21 23.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 151 to 153 share 5, 7, 9 and then vary. Together with rows 150 and 154 they make
        ' five tickets in a row that all hold Result(5), Result(7) and Result(9).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Row 153 is the last ticket holding Result(5) with Result(7). Its upper indices 19, 20
        ' and 24 appear nowhere else in the rows led by 5 and 7.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 154 and 155 pair Result(5) with Result(8) and share index 25 in slot 6. Row 154
        ' reads 18, 23 and 24 before it, and row 155 reads 19, 21 and 22.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 156 to 158 hold Result(5) with Result(9). Rows 157 and 158 share five indices (5,
        ' 9, 15, 21, 23) and differ only in one: 19 in row 157 against 24 in row 158.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 159 to 164 are the six tickets holding Result(5) with Result(10). Worked example:
        ' if Result(k) held 2k - 1 (the odd numbers 1 to 49), row 159 would read 9 19 23 27 29 41.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(21)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 161 and 162 share 5, 10, 14 and 21. Row 161 keeps 15 and 22, row 162 keeps 23 and
        ' 25, and slot 4 decides their order (15 before 21).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 163 and 164 differ only in slot 4 (16 against 17) and otherwise read 5, 10, 15, 21,
        ' 23. So they share five numbers of the chosen set.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 165 to 167 close the Result(5) group, with second indices 11, 12 and 14. Row 167
        ' holds the run 16, 17, 18 in its middle slots.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(20)

        ' Rows 168 to 180 (13 tickets) are led by Result(6).
        i += 1
        ' Rows 168 to 175 repeat the 2 by 2 by 2 grid of rows 132 to 139 with index 6 in place of
        ' 4 and the pairs {12, 14} and {16, 17}. The last index follows the same rule: 24 for 7
        ' with 9 or 8 with 11, and 19 otherwise.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 176 and 177 share five indices, 6, 12, 13, 16 and 18: row 176 adds 15 and row 177
        ' adds 25. Those two are ordered by slot 4 (15 before 16).
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(18)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 178 to 180 close the Result(6) group. Worked example: if Result(k) held k, row 178
        ' would read 6 12 14 20 21 25 and row 180 would read 6 15 17 18 21 22.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        ' Rows 181 to 189 (9 tickets) are led by Result(7).
        i += 1
        ' Row 181 is the only ticket led by Result(7) that holds Result(8). Worked example: if
        ' Result(k) held 3k, it would read 21 24 45 54 60 66.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        ' Rows 182 and 183 share 7, 9, 10 and 24, and rows 187 and 188 share 7, 10, 11 and 19.
        ' Both pairs split as {12, 16} against {14, 17}, and the last index again follows the grid
        ' rule: 24 with 9 and 19 with 11.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 184 to 186 hold Result(7) with Result(9). Rows 184 and 186 share five indices (7,
        ' 9, 15, 21, 23) and differ in one: 11 in row 184 against 20 in row 186.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        ' Row 189 closes the Result(7) group and is the only one of its rows whose second index is
        ' above 11. It ends with 24 and 25.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 190 to 197 (8 tickets) are led by Result(8).
        i += 1
        ' Rows 190 to 193 continue the grid pattern. 8 with 9 pairs with 19, 8 with 11 pairs with
        ' 24, and {12, 16} or {14, 17} fills the middle. All four hold index 10.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(19)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 194 and 195 differ only in the last slot (22 against 23) and share 8, 11, 13, 18
        ' and 19. They are separate tickets that overlap in five numbers.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' Rows 196 and 197 close the Result(8) group. Both hold 21 and 24, and row 196 holds 11
        ' where row 197 holds 13.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(24)

        ' Rows 198 and 199 are the only two led by Result(9).
        i += 1
        ' Rows 198 and 199 share indices 9, 19 and 20. Worked example: if Result(k) held k, they
        ' would read 9 13 19 20 21 22 and 9 18 19 20 23 25.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(22)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 200 to 205 (6 tickets) are led by Result(10). No row is led by Result(11).
        i += 1
        ' Rows 200 and 201 share 10, 12 and 17. Index 17 sits in slot 5 of row 200 and slot 3 of
        ' row 201, so a shared number does not always land in the same column.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(20)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 202 and 203 share 10, 13 and 25 and split in slot 3 (14 against 16). Row 202 also
        ' holds 18 and 22, and row 203 holds 20 and 23.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(25)

        ' Rows 204 and 205 differ only in slot 4 (18 against 20) and otherwise read 10, 14, 15,
        ' 21, 23. They overlap in five numbers.
        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        i += 1
        Frm1.ResultGenArray(i, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

        ' This is the last ticket, row 206, and the only one led by Result(12). After this block
        ' the counter holds 206, which is why the ReDim above needs tickets to be at least 205.
        ' With tickets = 206 the unused row 207 stays at its default value.
        i += 1
        ' Worked trace for a short size: with tickets = 204 the ReDim gives rows 0 to 205, so rows
        ' 1 to 205 are written in full and the first write of this block throws. Every slot of row
        ' 206 then keeps its default value.
        Frm1.ResultGenArray(i, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(i, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(i, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(i, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(i, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(i, 6) = Frm1.Result(23)

    End Sub

End Class
