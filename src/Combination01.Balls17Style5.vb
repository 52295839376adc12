' Fills a shared two-dimensional table with 44 six-entry rows, each a fixed selection of positions
' 1 to 17 of Frm1.Result. The one procedure first reallocates Frm1.ResultGenArray and then writes
' each cell with a direct assignment, with no loops or conditions. Code that reads the table
' afterwards therefore depends on Frm1.Result already holding values at indices 1 to 17 before the
' call. Row 0, column 0 and column 7 exist after allocation but are never written here, so they
' keep their default values.
Partial Public Class Combination01
    Inherits System.Windows.Forms.Form

    
    ''' <summary>
    ''' Builds the table from a hard-coded pattern in which every row lists its Result indices in
    ''' ascending order, and the rows run in ascending lexicographic order of those index lists,
    ''' from (1,2,3,7,8,9) to (7,9,10,11,13,15). To add or edit a row and keep that order, find
    ''' where its index list sorts. The tickets argument only sizes the first dimension: it does not
    ''' limit how many rows are filled, which is always 44, so tickets must be at least 43 for row
    ''' 44 to exist.
    ''' </summary>
    Sub showText17_5(ByVal tickets As Int16)
        ' ReDim without Preserve throws away whatever the table held before and gives every
        ' element its type's default value. The upper bounds are inclusive, so with tickets = 43
        ' the rows run 0 to 44 and the columns 0 to 7. The literal 1 is an Integer, so tickets + 1
        ' is computed as Integer and cannot overflow Int16.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        ' Row 1 copies Result(1), Result(2), Result(3), Result(7), Result(8), Result(9). If Result
        ' held 4, 11, 15, 20, 23, 28, 30, 33, 41 at indices 1 to 9, row 1 would read 4, 11, 15,
        ' 30, 33, 41. Each cell gets whatever value is stored at that index, not the index itself.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(9)
        ' Rows 1 to 6 all start with indices 1 and 2. They differ only from the third column on,
        ' and each of those rows takes four further indices drawn from 3 to 17.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(17)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(14)

        ' Rows 7 to 9 start with indices 1 and 3. They sort after every row that begins 1, 2,
        ' which keeps the lexicographic order.
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(16)

        ' Row 10 begins the group that starts with indices 1 and 4, which runs through row 12.
        Frm1.ResultGenArray(10, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(11, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(16)

        ' Rows 13 to 15 start with indices 1 and 5. The third index rises from 6 to 8 to 9 across
        ' them.
        Frm1.ResultGenArray(13, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(14, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(17)
        Frm1.ResultGenArray(15, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(17)

        ' Row 16 is the only row that starts with indices 1 and 7.
        Frm1.ResultGenArray(16, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(15)

        ' Row 17 is the last row that contains index 1. Index 1 appears in rows 1 to 17 and in no
        ' later row.
        Frm1.ResultGenArray(17, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(17)

        ' Rows 18 to 26 form the block whose smallest index is 2. Index 2 also appears in rows 1
        ' to 6 as their second entry.
        Frm1.ResultGenArray(18, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(19, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(20, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(21, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(22, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(10)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(11)

        ' Row 23 begins the rows whose first two indices are 2 and 5 or higher.
        Frm1.ResultGenArray(23, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(9)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(24, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(25, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(26, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(16)

        ' Rows 27 to 35 form the block whose smallest index is 3, and none of them uses index 1 or
        ' 2.
        Frm1.ResultGenArray(27, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(28, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(17)

        ' Rows 29 and 30 share indices 3, 5 and 6. Row 29 sorts first because its fourth index, 7,
        ' is below row 30's 13.
        Frm1.ResultGenArray(29, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(30, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(30, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(17)

        Frm1.ResultGenArray(31, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(32, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(32, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(32, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(32, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(32, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(32, 6) = Frm1.Result(15)

        Frm1.ResultGenArray(33, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(33, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(33, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(33, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(33, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(33, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(34, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(34, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(34, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(34, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(34, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(34, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(35, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(35, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(35, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(35, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(35, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(35, 6) = Frm1.Result(17)

        ' Rows 36 to 40 form the block whose smallest index is 4.
        Frm1.ResultGenArray(36, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(36, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(36, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(36, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(36, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(36, 6) = Frm1.Result(13)

        Frm1.ResultGenArray(37, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(37, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(37, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(37, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(37, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(37, 6) = Frm1.Result(14)

        Frm1.ResultGenArray(38, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(38, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(38, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(38, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(38, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(38, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(39, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(39, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(39, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(39, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(39, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(39, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(40, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(40, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(40, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(40, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(40, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(40, 6) = Frm1.Result(17)

        ' Rows 41 and 42 are the only rows whose smallest index is 5. They share indices 5 and 7
        ' and then differ at the third column.
        Frm1.ResultGenArray(41, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(41, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(41, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(41, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(41, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(41, 6) = Frm1.Result(16)

        Frm1.ResultGenArray(42, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(42, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(42, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(42, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(42, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(42, 6) = Frm1.Result(17)

        ' Row 43 is the only row whose smallest index is 6.
        Frm1.ResultGenArray(43, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(43, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(43, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(43, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(43, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(43, 6) = Frm1.Result(17)

        ' Row 44 is the final row and the only one whose smallest index is 7. It fixes the lowest
        ' first-dimension bound this procedure needs at 44, which ReDim reaches when tickets is
        ' 43.
        Frm1.ResultGenArray(44, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(44, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(44, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(44, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(44, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(44, 6) = Frm1.Result(15)


    End Sub
End Class
