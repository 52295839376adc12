' Fills a shared table with 34 rows of six entries, each entry copied from one of positions 1 to
' 17 of Frm1.Result into Frm1.ResultGenArray. The method first reallocates that table from its
' argument. It then writes every row column by column using fixed position indices, so which
' positions share a row never depends on the data. Frm1.Result must already hold values at
' positions 1 through 17 before the call. Afterwards, readers of Frm1.ResultGenArray find rows 1
' to 34 and columns 1 to 6 filled, while row 0 and columns 0 and 7 keep their default values.
' Despite its name, the method puts nothing on screen itself.
Partial Public Class Combination01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tickets argument only sizes the table, and the number of rows written is fixed at 34
    ''' whatever its value. Because writes reach row 34, tickets must be at least 33 so that the row
    ''' bound tickets + 1 covers them. With tickets = 33 the bound is 34 and every write fits. With
    ''' tickets = 20 the bound is 21, so the write to row 22 raises IndexOutOfRangeException and the
    ''' later rows are never filled.
    ''' </summary>
    Sub showText17_4(ByVal tickets As Int16)
        ' ReDim without Preserve discards whatever the table held, so no row from an earlier call
        ' survives. The bounds given are upper bounds, which yields rows 0 to tickets + 1 and
        ' columns 0 to 7, one column more than the six filled here.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        '17c4
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(16)

        ' Row 2 shares only positions 1 and 2 with row 1. No row reads another row, so changing
        ' one index alters only that row's copy.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(11)

        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(11)


        ' Position 1 appears in each of the first 14 rows and in no later row. This row takes
        ' Result(1), Result(3), Result(7), Result(8), Result(9) and Result(17), and it is the
        ' first row to use position 17.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(16)


        ' Rows 12 to 14 still start with position 1 but skip positions 2 to 5, with 6 or 8 as
        ' their second entry.
        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(13, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(12)

        Frm1.ResultGenArray(14, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(17)

        ' From this row on, position 1 is never used again, and the rows starting with position 2
        ' run through row 23.
        Frm1.ResultGenArray(15, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(16, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(17)


        ' If Result held the values 101 to 117 at positions 1 to 17, this row would read 102, 104,
        ' 105, 108, 109 and 113, because each column copies the element at its listed position.
        Frm1.ResultGenArray(17, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(18, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(15)


        Frm1.ResultGenArray(19, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(14)


        Frm1.ResultGenArray(20, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(17)


        Frm1.ResultGenArray(21, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(16)


        Frm1.ResultGenArray(22, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(16)


        Frm1.ResultGenArray(23, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(17)

        ' Rows 24 to 28 form the group that starts with position 3, and none of them uses
        ' positions 1 or 2.
        Frm1.ResultGenArray(24, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(25, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(12)


        Frm1.ResultGenArray(26, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(15)


        Frm1.ResultGenArray(27, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(12)

        Frm1.ResultGenArray(28, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(16)

        ' Rows 29 to 31 start with position 4. This row combines positions 4 and 6 with the
        ' consecutive run 11, 12, 13 and 14.
        Frm1.ResultGenArray(29, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(30, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(30, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(31, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(17)

        ' The last three rows each start with a different position, 5, 7 and 9, and none of them
        ' uses positions 1 to 4.
        Frm1.ResultGenArray(32, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(32, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(32, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(33, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(33, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(33, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(33, 6) = Frm1.Result(15)

        ' Row 34 is the final row written. When tickets is above 33, rows 35 to tickets + 1 keep
        ' their default values, as row 0 always does.
        Frm1.ResultGenArray(34, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(34, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(34, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(16)

    End Sub


End Class
