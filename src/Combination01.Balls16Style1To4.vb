' Fills the shared two-dimensional table Frm1.ResultGenArray with fixed layouts drawn from
' Frm1.Result, one layout per method. Each method first re-dimensions the table from its tickets
' argument, which throws away whatever an earlier call stored. It then copies six entries of
' Frm1.Result, taken from indexes 1 through 16, into columns 1 to 6 of each row, starting at row
' 1. The four methods differ only in how many rows they write (5, 8, 16 and 26) and in which
' entries go where. None of them reads the table back, so code that uses ResultGenArray sees only
' the layout written by the most recent call.
Partial Public Class Combination01
    Inherits System.Windows.Forms.Form

#Region "(0)Form Initial"
#Region "16-Banker"

    ''' <summary>
    ''' Writes a five-row layout. The tickets argument only sets the table's size, because the rows
    ''' written are fixed. Row 5 is the last row written, so tickets + 1 must be at least 5, which
    ''' means tickets must be at least 4. With tickets = 3 the upper row bound is 4, and the first
    ''' assignment to row 5 throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub showText16_1(ByVal tickets As Int16)

        ' ReDim without Preserve replaces the array, so every element starts at its type's default
        ' value. Bounds are inclusive: with tickets = 5 the table spans rows 0–6 and columns 0–7.
        ' Only rows 1–5 and columns 1–6 get filled, so row 0, row 6, column 0 and column 7 keep
        ' their defaults.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Each row lists six Frm1.Result entries in ascending index order, and Result(0) is never
        ' read. Across the five rows every index from 1 to 16 is used at least once, so the layout
        ' touches all sixteen entries. Indexes 3, 7, 12 and 16 each appear three times, in rows 2,
        ' 4 and 5.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1) : Frm1.ResultGenArray(1, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(6) : Frm1.ResultGenArray(1, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(13) : Frm1.ResultGenArray(1, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(2) : Frm1.ResultGenArray(2, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(7) : Frm1.ResultGenArray(2, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(12) : Frm1.ResultGenArray(2, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(2) : Frm1.ResultGenArray(3, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(8) : Frm1.ResultGenArray(3, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(11) : Frm1.ResultGenArray(3, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(3) : Frm1.ResultGenArray(4, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(7) : Frm1.ResultGenArray(4, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(12) : Frm1.ResultGenArray(4, 6) = Frm1.Result(16)
        ' Row 5 shares Result(3), Result(7), Result(12) and Result(16) with both row 2 and row 4.
        ' It differs from each of them only in its two remaining columns, which hold Result(8) and
        ' Result(9).
        Frm1.ResultGenArray(5, 1) = Frm1.Result(3) : Frm1.ResultGenArray(5, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(8) : Frm1.ResultGenArray(5, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(12) : Frm1.ResultGenArray(5, 6) = Frm1.Result(16)

    End Sub
    ''' <summary>
    ''' Writes an eight-row layout. Row 8 is the last row written, so tickets must be at least 7 for
    ''' the upper bound tickets + 1 to reach it; a smaller value throws on the first out-of-range
    ''' row.
    ''' </summary>
    Public Sub showText16_2(ByVal tickets As Int16)

        ' As in the other methods, this discards the previous table. With tickets = 8 the rows run
        ' 0–9, and row 9 is allocated but left at its default values.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' The rows split into two disjoint groups of eight entries. Rows 1–3 and row 8 use only
        ' indexes 1, 5, 7, 9, 10, 11, 12 and 15, while rows 4–7 use only indexes 2, 3, 4, 6, 8,
        ' 13, 14 and 16. Changing a cell to an index from the other group breaks that split.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1) : Frm1.ResultGenArray(1, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(7) : Frm1.ResultGenArray(1, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(10) : Frm1.ResultGenArray(1, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1) : Frm1.ResultGenArray(2, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(9) : Frm1.ResultGenArray(2, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(12) : Frm1.ResultGenArray(2, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1) : Frm1.ResultGenArray(3, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(9) : Frm1.ResultGenArray(3, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(11) : Frm1.ResultGenArray(3, 6) = Frm1.Result(12)
        ' This is the first row of the second group. Rows 4–7 each pick six of that group's eight
        ' entries, and Result(16) appears in three of those rows.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(2) : Frm1.ResultGenArray(4, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(4) : Frm1.ResultGenArray(4, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(8) : Frm1.ResultGenArray(4, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(2) : Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(8) : Frm1.ResultGenArray(5, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(14) : Frm1.ResultGenArray(5, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(2) : Frm1.ResultGenArray(6, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(6) : Frm1.ResultGenArray(6, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(13) : Frm1.ResultGenArray(6, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(3) : Frm1.ResultGenArray(7, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(6) : Frm1.ResultGenArray(7, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(14) : Frm1.ResultGenArray(7, 6) = Frm1.Result(16)
        ' Row 8 belongs to the first group even though it follows the second group's rows. The two
        ' groups therefore do not occupy contiguous row ranges.
        Frm1.ResultGenArray(8, 1) = Frm1.Result(5) : Frm1.ResultGenArray(8, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(10) : Frm1.ResultGenArray(8, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(12) : Frm1.ResultGenArray(8, 6) = Frm1.Result(15)

    End Sub
    ''' <summary>
    ''' Writes a sixteen-row layout. Row 16 is the last row written, so tickets must be at least 15.
    ''' </summary>
    Public Sub showText16_3(ByVal tickets As Int16)

        ' With tickets = 15 the table spans rows 0–16 and columns 0–7, so every allocated row
        ' except row 0 is filled.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' All 96 filled cells are balanced: each index from 1 to 16 appears in exactly six rows.
        ' For example, Result(9) fills rows 11 through 16, and Result(1) fills rows 3, 4, 5, 10,
        ' 12 and 14. Replacing any single cell changes the count for two indexes at once.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(3) : Frm1.ResultGenArray(1, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(6) : Frm1.ResultGenArray(1, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(10) : Frm1.ResultGenArray(1, 6) = Frm1.Result(13)
        ' Unlike the 26-row layout, these rows are not sorted by their index lists. Row position
        ' therefore gives no quick way to find a duplicate or an insertion point.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(2) : Frm1.ResultGenArray(2, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(5) : Frm1.ResultGenArray(2, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(11) : Frm1.ResultGenArray(2, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1) : Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4) : Frm1.ResultGenArray(3, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(14) : Frm1.ResultGenArray(3, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1) : Frm1.ResultGenArray(4, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(8) : Frm1.ResultGenArray(4, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(14) : Frm1.ResultGenArray(4, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1) : Frm1.ResultGenArray(5, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(10) : Frm1.ResultGenArray(5, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(13) : Frm1.ResultGenArray(5, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(2) : Frm1.ResultGenArray(6, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(8) : Frm1.ResultGenArray(6, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(13) : Frm1.ResultGenArray(6, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(6) : Frm1.ResultGenArray(7, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(13) : Frm1.ResultGenArray(7, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(15) : Frm1.ResultGenArray(7, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(4) : Frm1.ResultGenArray(8, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(10) : Frm1.ResultGenArray(8, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(12) : Frm1.ResultGenArray(8, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(2) : Frm1.ResultGenArray(9, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(7) : Frm1.ResultGenArray(9, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(12) : Frm1.ResultGenArray(9, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(10, 1) = Frm1.Result(1) : Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6) : Frm1.ResultGenArray(10, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(8) : Frm1.ResultGenArray(10, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(11, 1) = Frm1.Result(5) : Frm1.ResultGenArray(11, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(9) : Frm1.ResultGenArray(11, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(15) : Frm1.ResultGenArray(11, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(1) : Frm1.ResultGenArray(12, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(6) : Frm1.ResultGenArray(12, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(10) : Frm1.ResultGenArray(12, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(13, 1) = Frm1.Result(3) : Frm1.ResultGenArray(13, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(9) : Frm1.ResultGenArray(13, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(12) : Frm1.ResultGenArray(13, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(14, 1) = Frm1.Result(1) : Frm1.ResultGenArray(14, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(9) : Frm1.ResultGenArray(14, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(13) : Frm1.ResultGenArray(14, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(15, 1) = Frm1.Result(3) : Frm1.ResultGenArray(15, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(7) : Frm1.ResultGenArray(15, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(11) : Frm1.ResultGenArray(15, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(16, 1) = Frm1.Result(2) : Frm1.ResultGenArray(16, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(7) : Frm1.ResultGenArray(16, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(9) : Frm1.ResultGenArray(16, 6) = Frm1.Result(16)

    End Sub
    ''' <summary>
    ''' Writes the largest layout here, with 26 rows, so tickets must be at least 25. For tickets =
    ''' 25, ReDim allocates 27 × 8 = 216 elements, of which 26 × 6 = 156 are written.
    ''' </summary>
    Public Sub showText16_4(ByVal tickets As Int16)

        ' This replaces any earlier layout, including a larger one, so a smaller call after a
        ' bigger one leaves no leftover rows.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Rows are sorted lexicographically by their index lists. Rows 1–10 begin with Result(1),
        ' rows 11–16 with Result(2), rows 17–20 with Result(3) and rows 21–24 with Result(4).
        ' Within each block the later columns also ascend; for example, rows 1–4 run through
        ' Result(3), Result(4), Result(5) and Result(6) in their third column.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1) : Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3) : Frm1.ResultGenArray(1, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(9) : Frm1.ResultGenArray(1, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1) : Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4) : Frm1.ResultGenArray(2, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(13) : Frm1.ResultGenArray(2, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1) : Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(5) : Frm1.ResultGenArray(3, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(12) : Frm1.ResultGenArray(3, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1) : Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(6) : Frm1.ResultGenArray(4, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(8) : Frm1.ResultGenArray(4, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1) : Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(4) : Frm1.ResultGenArray(5, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(11) : Frm1.ResultGenArray(5, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1) : Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(8) : Frm1.ResultGenArray(6, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(12) : Frm1.ResultGenArray(6, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1) : Frm1.ResultGenArray(7, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(8) : Frm1.ResultGenArray(7, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(13) : Frm1.ResultGenArray(7, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(1) : Frm1.ResultGenArray(8, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(6) : Frm1.ResultGenArray(8, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(11) : Frm1.ResultGenArray(8, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(1) : Frm1.ResultGenArray(9, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(10) : Frm1.ResultGenArray(9, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(15) : Frm1.ResultGenArray(9, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(10, 1) = Frm1.Result(1) : Frm1.ResultGenArray(10, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(11) : Frm1.ResultGenArray(10, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(15) : Frm1.ResultGenArray(10, 6) = Frm1.Result(16)
        ' Unlike the sixteen-row layout, the counts here are uneven: each index is used nine to
        ' eleven times. Result(11) and Result(12) are the only indexes used eleven times, and
        ' Result(3), Result(5), Result(6), Result(7), Result(14) and Result(16) are each used nine
        ' times.
        Frm1.ResultGenArray(11, 1) = Frm1.Result(2) : Frm1.ResultGenArray(11, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(4) : Frm1.ResultGenArray(11, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(9) : Frm1.ResultGenArray(11, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(2) : Frm1.ResultGenArray(12, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(9) : Frm1.ResultGenArray(12, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(11) : Frm1.ResultGenArray(12, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(13, 1) = Frm1.Result(2) : Frm1.ResultGenArray(13, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(5) : Frm1.ResultGenArray(13, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(15) : Frm1.ResultGenArray(13, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(14, 1) = Frm1.Result(2) : Frm1.ResultGenArray(14, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(8) : Frm1.ResultGenArray(14, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(10) : Frm1.ResultGenArray(14, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(15, 1) = Frm1.Result(2) : Frm1.ResultGenArray(15, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(9) : Frm1.ResultGenArray(15, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(12) : Frm1.ResultGenArray(15, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(16, 1) = Frm1.Result(2) : Frm1.ResultGenArray(16, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(11) : Frm1.ResultGenArray(16, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(13) : Frm1.ResultGenArray(16, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(17, 1) = Frm1.Result(3) : Frm1.ResultGenArray(17, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(7) : Frm1.ResultGenArray(17, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(14) : Frm1.ResultGenArray(17, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(18, 1) = Frm1.Result(3) : Frm1.ResultGenArray(18, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(6) : Frm1.ResultGenArray(18, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(8) : Frm1.ResultGenArray(18, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(19, 1) = Frm1.Result(3) : Frm1.ResultGenArray(19, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(8) : Frm1.ResultGenArray(19, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(14) : Frm1.ResultGenArray(19, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(20, 1) = Frm1.Result(3) : Frm1.ResultGenArray(20, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(12) : Frm1.ResultGenArray(20, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(14) : Frm1.ResultGenArray(20, 6) = Frm1.Result(16)
        Frm1.ResultGenArray(21, 1) = Frm1.Result(4) : Frm1.ResultGenArray(21, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(7) : Frm1.ResultGenArray(21, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(10) : Frm1.ResultGenArray(21, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(22, 1) = Frm1.Result(4) : Frm1.ResultGenArray(22, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(7) : Frm1.ResultGenArray(22, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(12) : Frm1.ResultGenArray(22, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(23, 1) = Frm1.Result(4) : Frm1.ResultGenArray(23, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(9) : Frm1.ResultGenArray(23, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(14) : Frm1.ResultGenArray(23, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(24, 1) = Frm1.Result(4) : Frm1.ResultGenArray(24, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(10) : Frm1.ResultGenArray(24, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(12) : Frm1.ResultGenArray(24, 6) = Frm1.Result(13)
        ' The last two rows are the only ones that start with Result(5) and Result(6), and no row
        ' starts with an index above 6. Adding a row that starts higher would belong after row 26
        ' to keep the sorted order.
        Frm1.ResultGenArray(25, 1) = Frm1.Result(5) : Frm1.ResultGenArray(25, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(9) : Frm1.ResultGenArray(25, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(14) : Frm1.ResultGenArray(25, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(26, 1) = Frm1.Result(6) : Frm1.ResultGenArray(26, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(10) : Frm1.ResultGenArray(26, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(14) : Frm1.ResultGenArray(26, 6) = Frm1.Result(15)

    End Sub

#End Region
#End Region



End Class
