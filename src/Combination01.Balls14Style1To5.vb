' Copies entries of Frm1.Result into fixed rows of the shared table Frm1.ResultGenArray, using one
' hard-coded pattern of six positions per row taken from positions 1 to 14. The five public
' methods are alternatives rather than steps. Each one reallocates the same table, which discards
' whatever an earlier call wrote, and then fills its own number of rows: 4, 5, 11, 14 and 25
' respectively. No method reads the table back, so Frm1.Result must already hold its fourteen
' values, and the caller must pass a tickets count large enough for the rows the method writes.
' With Option Strict Off, each assignment may convert between the element types of the two arrays
' implicitly at run time.
Option Strict Off
Option Explicit On
Partial Public Class Combination01
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Builds a four-row table. Row 4 is the last row written, so tickets + 1 must be at least 4,
    ''' which means tickets must be at least 3. Otherwise the assignment to row 4 raises
    ''' IndexOutOfRangeException. Across the four rows, every Result position from 1 to 14 is used
    ''' at least once.
    ''' </summary>
    Public Sub showText14_1(ByVal tickets As Short)
        ' ReDim without Preserve throws away the previous table and allocates fresh elements with
        ' default values. The upper bounds are inclusive, so showText14_1(4) gives rows 0 to 5 and
        ' columns 0 to 7. Row 0, row 5, column 0 and column 7 keep their defaults.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Each row fills columns 1 to 6 in ascending order of Result position, not of value. For
        ' example, if Result(1), (2), (4), (5), (8) and (11) held 3, 9, 17, 22, 30 and 41, row 1
        ' would read 3, 9, 17, 22, 30, 41 from column 1 to column 6.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1) : Frm1.ResultGenArray(1, 2) = Frm1.Result(2) : Frm1.ResultGenArray(1, 3) = Frm1.Result(4) : Frm1.ResultGenArray(1, 4) = Frm1.Result(5) : Frm1.ResultGenArray(1, 5) = Frm1.Result(8) : Frm1.ResultGenArray(1, 6) = Frm1.Result(11)
        ' Row 2 shares only positions 1 and 4 with row 1. Editing one position here changes only
        ' this row, because every row is assigned independently.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1) : Frm1.ResultGenArray(2, 2) = Frm1.Result(4) : Frm1.ResultGenArray(2, 3) = Frm1.Result(7) : Frm1.ResultGenArray(2, 4) = Frm1.Result(10) : Frm1.ResultGenArray(2, 5) = Frm1.Result(12) : Frm1.ResultGenArray(2, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(2) : Frm1.ResultGenArray(3, 2) = Frm1.Result(4) : Frm1.ResultGenArray(3, 3) = Frm1.Result(5) : Frm1.ResultGenArray(3, 4) = Frm1.Result(10) : Frm1.ResultGenArray(3, 5) = Frm1.Result(11) : Frm1.ResultGenArray(3, 6) = Frm1.Result(12)
        ' This is the only row in this method that draws on positions 3, 6, 9 and 13. Removing or
        ' editing it would leave those Result entries out of every row.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(3) : Frm1.ResultGenArray(4, 2) = Frm1.Result(6) : Frm1.ResultGenArray(4, 3) = Frm1.Result(7) : Frm1.ResultGenArray(4, 4) = Frm1.Result(9) : Frm1.ResultGenArray(4, 5) = Frm1.Result(13) : Frm1.ResultGenArray(4, 6) = Frm1.Result(14)

    End Sub
    ''' <summary>
    ''' Same contract as showText14_1, but it writes five rows, so tickets must be at least 4 for
    ''' row 5 to fit under the upper bound tickets + 1.
    ''' </summary>
    Public Sub showText14_2(ByVal tickets As Short)
        ' Because this ReDim replaces the array, calling showText14_2 after showText14_1 leaves
        ' none of the earlier rows behind. Every filled row afterwards comes from this method
        ' alone.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        Frm1.ResultGenArray(1, 1) = Frm1.Result(1) : Frm1.ResultGenArray(1, 2) = Frm1.Result(5) : Frm1.ResultGenArray(1, 3) = Frm1.Result(6) : Frm1.ResultGenArray(1, 4) = Frm1.Result(8) : Frm1.ResultGenArray(1, 5) = Frm1.Result(9) : Frm1.ResultGenArray(1, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1) : Frm1.ResultGenArray(2, 2) = Frm1.Result(5) : Frm1.ResultGenArray(2, 3) = Frm1.Result(9) : Frm1.ResultGenArray(2, 4) = Frm1.Result(12) : Frm1.ResultGenArray(2, 5) = Frm1.Result(13) : Frm1.ResultGenArray(2, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1) : Frm1.ResultGenArray(3, 2) = Frm1.Result(6) : Frm1.ResultGenArray(3, 3) = Frm1.Result(8) : Frm1.ResultGenArray(3, 4) = Frm1.Result(9) : Frm1.ResultGenArray(3, 5) = Frm1.Result(12) : Frm1.ResultGenArray(3, 6) = Frm1.Result(13)
        ' Row 4 uses positions 2, 3, 4, 7, 10 and 11, and it shares no position with any other row
        ' here. The other four rows are drawn only from positions 1, 5, 6, 8, 9, 12, 13 and 14.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(2) : Frm1.ResultGenArray(4, 2) = Frm1.Result(3) : Frm1.ResultGenArray(4, 3) = Frm1.Result(4) : Frm1.ResultGenArray(4, 4) = Frm1.Result(7) : Frm1.ResultGenArray(4, 5) = Frm1.Result(10) : Frm1.ResultGenArray(4, 6) = Frm1.Result(11)
        ' The rows are kept in ascending order of their leading position (1, 1, 1, 2, 5), which
        ' makes a given pattern easy to find when comparing methods.
        Frm1.ResultGenArray(5, 1) = Frm1.Result(5) : Frm1.ResultGenArray(5, 2) = Frm1.Result(6) : Frm1.ResultGenArray(5, 3) = Frm1.Result(8) : Frm1.ResultGenArray(5, 4) = Frm1.Result(12) : Frm1.ResultGenArray(5, 5) = Frm1.Result(13) : Frm1.ResultGenArray(5, 6) = Frm1.Result(14)

    End Sub
    ''' <summary>
    ''' Writes eleven rows, so tickets must be at least 10. Every Result position from 1 to 14
    ''' appears in at least one row.
    ''' </summary>
    Public Sub showText14_3(ByVal tickets As Short)
        ' Rows above 11 are allocated when tickets exceeds 10 but stay at their defaults.
        ' GetUpperBound(0) therefore reports tickets + 1, not the number of rows filled.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Rows 1 and 2 share positions 1, 2, 3 and 8 and differ only in positions 4 and 5 versus
        ' 12 and 13.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1) : Frm1.ResultGenArray(1, 2) = Frm1.Result(2) : Frm1.ResultGenArray(1, 3) = Frm1.Result(3) : Frm1.ResultGenArray(1, 4) = Frm1.Result(4) : Frm1.ResultGenArray(1, 5) = Frm1.Result(5) : Frm1.ResultGenArray(1, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1) : Frm1.ResultGenArray(2, 2) = Frm1.Result(2) : Frm1.ResultGenArray(2, 3) = Frm1.Result(3) : Frm1.ResultGenArray(2, 4) = Frm1.Result(8) : Frm1.ResultGenArray(2, 5) = Frm1.Result(12) : Frm1.ResultGenArray(2, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1) : Frm1.ResultGenArray(3, 2) = Frm1.Result(3) : Frm1.ResultGenArray(3, 3) = Frm1.Result(4) : Frm1.ResultGenArray(3, 4) = Frm1.Result(9) : Frm1.ResultGenArray(3, 5) = Frm1.Result(10) : Frm1.ResultGenArray(3, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1) : Frm1.ResultGenArray(4, 2) = Frm1.Result(5) : Frm1.ResultGenArray(4, 3) = Frm1.Result(9) : Frm1.ResultGenArray(4, 4) = Frm1.Result(10) : Frm1.ResultGenArray(4, 5) = Frm1.Result(12) : Frm1.ResultGenArray(4, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1) : Frm1.ResultGenArray(5, 2) = Frm1.Result(6) : Frm1.ResultGenArray(5, 3) = Frm1.Result(7) : Frm1.ResultGenArray(5, 4) = Frm1.Result(11) : Frm1.ResultGenArray(5, 5) = Frm1.Result(12) : Frm1.ResultGenArray(5, 6) = Frm1.Result(14)
        ' From row 6 on, no row uses position 1. Rows 6 to 8 start at position 2, rows 9 and 10 at
        ' position 3, and row 11 at position 4.
        Frm1.ResultGenArray(6, 1) = Frm1.Result(2) : Frm1.ResultGenArray(6, 2) = Frm1.Result(4) : Frm1.ResultGenArray(6, 3) = Frm1.Result(5) : Frm1.ResultGenArray(6, 4) = Frm1.Result(8) : Frm1.ResultGenArray(6, 5) = Frm1.Result(12) : Frm1.ResultGenArray(6, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(2) : Frm1.ResultGenArray(7, 2) = Frm1.Result(6) : Frm1.ResultGenArray(7, 3) = Frm1.Result(7) : Frm1.ResultGenArray(7, 4) = Frm1.Result(8) : Frm1.ResultGenArray(7, 5) = Frm1.Result(9) : Frm1.ResultGenArray(7, 6) = Frm1.Result(10)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(2) : Frm1.ResultGenArray(8, 2) = Frm1.Result(8) : Frm1.ResultGenArray(8, 3) = Frm1.Result(9) : Frm1.ResultGenArray(8, 4) = Frm1.Result(10) : Frm1.ResultGenArray(8, 5) = Frm1.Result(11) : Frm1.ResultGenArray(8, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(3) : Frm1.ResultGenArray(9, 2) = Frm1.Result(4) : Frm1.ResultGenArray(9, 3) = Frm1.Result(5) : Frm1.ResultGenArray(9, 4) = Frm1.Result(9) : Frm1.ResultGenArray(9, 5) = Frm1.Result(10) : Frm1.ResultGenArray(9, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(10, 1) = Frm1.Result(3) : Frm1.ResultGenArray(10, 2) = Frm1.Result(6) : Frm1.ResultGenArray(10, 3) = Frm1.Result(7) : Frm1.ResultGenArray(10, 4) = Frm1.Result(11) : Frm1.ResultGenArray(10, 5) = Frm1.Result(13) : Frm1.ResultGenArray(10, 6) = Frm1.Result(14)
        ' With tickets = 10, ReDim sets the row upper bound to 11, so this final row lands exactly
        ' on the last row element.
        Frm1.ResultGenArray(11, 1) = Frm1.Result(4) : Frm1.ResultGenArray(11, 2) = Frm1.Result(5) : Frm1.ResultGenArray(11, 3) = Frm1.Result(6) : Frm1.ResultGenArray(11, 4) = Frm1.Result(7) : Frm1.ResultGenArray(11, 5) = Frm1.Result(11) : Frm1.ResultGenArray(11, 6) = Frm1.Result(14)

    End Sub
    ''' <summary>
    ''' Writes fourteen rows, so tickets must be at least 13. All fourteen Result positions occur at
    ''' least once across the rows.
    ''' </summary>
    Public Sub showText14_4(ByVal tickets As Short)
        ' Only rows 1 to 14 and columns 1 to 6 are set here. Index 0 in both dimensions, column 7,
        ' and every row beyond 14 keep their default values.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Rows 1 to 6 start with position 1, rows 7 to 10 with position 2, rows 11 to 13 with
        ' position 3, and row 14 with position 4. Keeping that ordering when adding or editing a
        ' row keeps the table sorted by leading position.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1) : Frm1.ResultGenArray(1, 2) = Frm1.Result(2) : Frm1.ResultGenArray(1, 3) = Frm1.Result(3) : Frm1.ResultGenArray(1, 4) = Frm1.Result(7) : Frm1.ResultGenArray(1, 5) = Frm1.Result(12) : Frm1.ResultGenArray(1, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1) : Frm1.ResultGenArray(2, 2) = Frm1.Result(2) : Frm1.ResultGenArray(2, 3) = Frm1.Result(10) : Frm1.ResultGenArray(2, 4) = Frm1.Result(11) : Frm1.ResultGenArray(2, 5) = Frm1.Result(12) : Frm1.ResultGenArray(2, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1) : Frm1.ResultGenArray(3, 2) = Frm1.Result(3) : Frm1.ResultGenArray(3, 3) = Frm1.Result(5) : Frm1.ResultGenArray(3, 4) = Frm1.Result(8) : Frm1.ResultGenArray(3, 5) = Frm1.Result(10) : Frm1.ResultGenArray(3, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1) : Frm1.ResultGenArray(4, 2) = Frm1.Result(4) : Frm1.ResultGenArray(4, 3) = Frm1.Result(6) : Frm1.ResultGenArray(4, 4) = Frm1.Result(7) : Frm1.ResultGenArray(4, 5) = Frm1.Result(8) : Frm1.ResultGenArray(4, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1) : Frm1.ResultGenArray(5, 2) = Frm1.Result(4) : Frm1.ResultGenArray(5, 3) = Frm1.Result(8) : Frm1.ResultGenArray(5, 4) = Frm1.Result(9) : Frm1.ResultGenArray(5, 5) = Frm1.Result(10) : Frm1.ResultGenArray(5, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1) : Frm1.ResultGenArray(6, 2) = Frm1.Result(5) : Frm1.ResultGenArray(6, 3) = Frm1.Result(6) : Frm1.ResultGenArray(6, 4) = Frm1.Result(7) : Frm1.ResultGenArray(6, 5) = Frm1.Result(9) : Frm1.ResultGenArray(6, 6) = Frm1.Result(14)
        ' Row 7 is the first row without position 1. It still contains position 14, which appears
        ' in six of the fourteen rows of this method.
        Frm1.ResultGenArray(7, 1) = Frm1.Result(2) : Frm1.ResultGenArray(7, 2) = Frm1.Result(3) : Frm1.ResultGenArray(7, 3) = Frm1.Result(4) : Frm1.ResultGenArray(7, 4) = Frm1.Result(6) : Frm1.ResultGenArray(7, 5) = Frm1.Result(8) : Frm1.ResultGenArray(7, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(2) : Frm1.ResultGenArray(8, 2) = Frm1.Result(4) : Frm1.ResultGenArray(8, 3) = Frm1.Result(5) : Frm1.ResultGenArray(8, 4) = Frm1.Result(6) : Frm1.ResultGenArray(8, 5) = Frm1.Result(11) : Frm1.ResultGenArray(8, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(2) : Frm1.ResultGenArray(9, 2) = Frm1.Result(5) : Frm1.ResultGenArray(9, 3) = Frm1.Result(8) : Frm1.ResultGenArray(9, 4) = Frm1.Result(9) : Frm1.ResultGenArray(9, 5) = Frm1.Result(12) : Frm1.ResultGenArray(9, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(10, 1) = Frm1.Result(2) : Frm1.ResultGenArray(10, 2) = Frm1.Result(6) : Frm1.ResultGenArray(10, 3) = Frm1.Result(7) : Frm1.ResultGenArray(10, 4) = Frm1.Result(9) : Frm1.ResultGenArray(10, 5) = Frm1.Result(10) : Frm1.ResultGenArray(10, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(11, 1) = Frm1.Result(3) : Frm1.ResultGenArray(11, 2) = Frm1.Result(4) : Frm1.ResultGenArray(11, 3) = Frm1.Result(5) : Frm1.ResultGenArray(11, 4) = Frm1.Result(9) : Frm1.ResultGenArray(11, 5) = Frm1.Result(11) : Frm1.ResultGenArray(11, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(3) : Frm1.ResultGenArray(12, 2) = Frm1.Result(6) : Frm1.ResultGenArray(12, 3) = Frm1.Result(9) : Frm1.ResultGenArray(12, 4) = Frm1.Result(10) : Frm1.ResultGenArray(12, 5) = Frm1.Result(12) : Frm1.ResultGenArray(12, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(13, 1) = Frm1.Result(3) : Frm1.ResultGenArray(13, 2) = Frm1.Result(7) : Frm1.ResultGenArray(13, 3) = Frm1.Result(8) : Frm1.ResultGenArray(13, 4) = Frm1.Result(11) : Frm1.ResultGenArray(13, 5) = Frm1.Result(13) : Frm1.ResultGenArray(13, 6) = Frm1.Result(14)
        ' With tickets = 13, the row upper bound is 14, so this final assignment uses the last
        ' available row.
        Frm1.ResultGenArray(14, 1) = Frm1.Result(4) : Frm1.ResultGenArray(14, 2) = Frm1.Result(5) : Frm1.ResultGenArray(14, 3) = Frm1.Result(7) : Frm1.ResultGenArray(14, 4) = Frm1.Result(10) : Frm1.ResultGenArray(14, 5) = Frm1.Result(13) : Frm1.ResultGenArray(14, 6) = Frm1.Result(14)
    End Sub
    ''' <summary>
    ''' Writes twenty-five rows, the most of any method here, so tickets must be at least 24. Every
    ''' Result position from 1 to 14 is used somewhere in the table.
    ''' </summary>
    Public Sub showText14_5(ByVal tickets As Short)
        ' tickets is a Short, but tickets + 1 is evaluated as an Integer, so even Short.MaxValue
        ' does not overflow in this bound. It only produces a table with that many mostly default
        ' rows.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Rows 1 to 10 start with position 1, rows 11 to 19 with 2, rows 20 to 22 with 3, rows 23
        ' and 24 with 4, and row 25 with 7.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1) : Frm1.ResultGenArray(1, 2) = Frm1.Result(2) : Frm1.ResultGenArray(1, 3) = Frm1.Result(3) : Frm1.ResultGenArray(1, 4) = Frm1.Result(5) : Frm1.ResultGenArray(1, 5) = Frm1.Result(7) : Frm1.ResultGenArray(1, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1) : Frm1.ResultGenArray(2, 2) = Frm1.Result(2) : Frm1.ResultGenArray(2, 3) = Frm1.Result(4) : Frm1.ResultGenArray(2, 4) = Frm1.Result(5) : Frm1.ResultGenArray(2, 5) = Frm1.Result(8) : Frm1.ResultGenArray(2, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1) : Frm1.ResultGenArray(3, 2) = Frm1.Result(2) : Frm1.ResultGenArray(3, 3) = Frm1.Result(5) : Frm1.ResultGenArray(3, 4) = Frm1.Result(6) : Frm1.ResultGenArray(3, 5) = Frm1.Result(12) : Frm1.ResultGenArray(3, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1) : Frm1.ResultGenArray(4, 2) = Frm1.Result(2) : Frm1.ResultGenArray(4, 3) = Frm1.Result(5) : Frm1.ResultGenArray(4, 4) = Frm1.Result(8) : Frm1.ResultGenArray(4, 5) = Frm1.Result(10) : Frm1.ResultGenArray(4, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1) : Frm1.ResultGenArray(5, 2) = Frm1.Result(3) : Frm1.ResultGenArray(5, 3) = Frm1.Result(4) : Frm1.ResultGenArray(5, 4) = Frm1.Result(7) : Frm1.ResultGenArray(5, 5) = Frm1.Result(10) : Frm1.ResultGenArray(5, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1) : Frm1.ResultGenArray(6, 2) = Frm1.Result(3) : Frm1.ResultGenArray(6, 3) = Frm1.Result(6) : Frm1.ResultGenArray(6, 4) = Frm1.Result(7) : Frm1.ResultGenArray(6, 5) = Frm1.Result(8) : Frm1.ResultGenArray(6, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1) : Frm1.ResultGenArray(7, 2) = Frm1.Result(3) : Frm1.ResultGenArray(7, 3) = Frm1.Result(7) : Frm1.ResultGenArray(7, 4) = Frm1.Result(11) : Frm1.ResultGenArray(7, 5) = Frm1.Result(13) : Frm1.ResultGenArray(7, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(1) : Frm1.ResultGenArray(8, 2) = Frm1.Result(4) : Frm1.ResultGenArray(8, 3) = Frm1.Result(6) : Frm1.ResultGenArray(8, 4) = Frm1.Result(9) : Frm1.ResultGenArray(8, 5) = Frm1.Result(11) : Frm1.ResultGenArray(8, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(1) : Frm1.ResultGenArray(9, 2) = Frm1.Result(6) : Frm1.ResultGenArray(9, 3) = Frm1.Result(9) : Frm1.ResultGenArray(9, 4) = Frm1.Result(10) : Frm1.ResultGenArray(9, 5) = Frm1.Result(12) : Frm1.ResultGenArray(9, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(10, 1) = Frm1.Result(1) : Frm1.ResultGenArray(10, 2) = Frm1.Result(8) : Frm1.ResultGenArray(10, 3) = Frm1.Result(9) : Frm1.ResultGenArray(10, 4) = Frm1.Result(10) : Frm1.ResultGenArray(10, 5) = Frm1.Result(11) : Frm1.ResultGenArray(10, 6) = Frm1.Result(14)
        ' Row 11 is the first row without position 1. From here to row 19, position 2 leads each
        ' row.
        Frm1.ResultGenArray(11, 1) = Frm1.Result(2) : Frm1.ResultGenArray(11, 2) = Frm1.Result(3) : Frm1.ResultGenArray(11, 3) = Frm1.Result(4) : Frm1.ResultGenArray(11, 4) = Frm1.Result(5) : Frm1.ResultGenArray(11, 5) = Frm1.Result(12) : Frm1.ResultGenArray(11, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(2) : Frm1.ResultGenArray(12, 2) = Frm1.Result(3) : Frm1.ResultGenArray(12, 3) = Frm1.Result(5) : Frm1.ResultGenArray(12, 4) = Frm1.Result(6) : Frm1.ResultGenArray(12, 5) = Frm1.Result(8) : Frm1.ResultGenArray(12, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(13, 1) = Frm1.Result(2) : Frm1.ResultGenArray(13, 2) = Frm1.Result(3) : Frm1.ResultGenArray(13, 3) = Frm1.Result(5) : Frm1.ResultGenArray(13, 4) = Frm1.Result(10) : Frm1.ResultGenArray(13, 5) = Frm1.Result(11) : Frm1.ResultGenArray(13, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(14, 1) = Frm1.Result(2) : Frm1.ResultGenArray(14, 2) = Frm1.Result(4) : Frm1.ResultGenArray(14, 3) = Frm1.Result(5) : Frm1.ResultGenArray(14, 4) = Frm1.Result(6) : Frm1.ResultGenArray(14, 5) = Frm1.Result(11) : Frm1.ResultGenArray(14, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(15, 1) = Frm1.Result(2) : Frm1.ResultGenArray(15, 2) = Frm1.Result(4) : Frm1.ResultGenArray(15, 3) = Frm1.Result(5) : Frm1.ResultGenArray(15, 4) = Frm1.Result(7) : Frm1.ResultGenArray(15, 5) = Frm1.Result(9) : Frm1.ResultGenArray(15, 6) = Frm1.Result(10)
        Frm1.ResultGenArray(16, 1) = Frm1.Result(2) : Frm1.ResultGenArray(16, 2) = Frm1.Result(5) : Frm1.ResultGenArray(16, 3) = Frm1.Result(6) : Frm1.ResultGenArray(16, 4) = Frm1.Result(7) : Frm1.ResultGenArray(16, 5) = Frm1.Result(9) : Frm1.ResultGenArray(16, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(17, 1) = Frm1.Result(2) : Frm1.ResultGenArray(17, 2) = Frm1.Result(5) : Frm1.ResultGenArray(17, 3) = Frm1.Result(6) : Frm1.ResultGenArray(17, 4) = Frm1.Result(10) : Frm1.ResultGenArray(17, 5) = Frm1.Result(13) : Frm1.ResultGenArray(17, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(18, 1) = Frm1.Result(2) : Frm1.ResultGenArray(18, 2) = Frm1.Result(5) : Frm1.ResultGenArray(18, 3) = Frm1.Result(7) : Frm1.ResultGenArray(18, 4) = Frm1.Result(8) : Frm1.ResultGenArray(18, 5) = Frm1.Result(9) : Frm1.ResultGenArray(18, 6) = Frm1.Result(12)
        Frm1.ResultGenArray(19, 1) = Frm1.Result(2) : Frm1.ResultGenArray(19, 2) = Frm1.Result(5) : Frm1.ResultGenArray(19, 3) = Frm1.Result(7) : Frm1.ResultGenArray(19, 4) = Frm1.Result(9) : Frm1.ResultGenArray(19, 5) = Frm1.Result(11) : Frm1.ResultGenArray(19, 6) = Frm1.Result(13)
        ' Rows 20 to 22 all begin with position 3. Row 21 is the only one of them that ends in 14.
        Frm1.ResultGenArray(20, 1) = Frm1.Result(3) : Frm1.ResultGenArray(20, 2) = Frm1.Result(4) : Frm1.ResultGenArray(20, 3) = Frm1.Result(6) : Frm1.ResultGenArray(20, 4) = Frm1.Result(8) : Frm1.ResultGenArray(20, 5) = Frm1.Result(9) : Frm1.ResultGenArray(20, 6) = Frm1.Result(11)
        Frm1.ResultGenArray(21, 1) = Frm1.Result(3) : Frm1.ResultGenArray(21, 2) = Frm1.Result(4) : Frm1.ResultGenArray(21, 3) = Frm1.Result(9) : Frm1.ResultGenArray(21, 4) = Frm1.Result(12) : Frm1.ResultGenArray(21, 5) = Frm1.Result(13) : Frm1.ResultGenArray(21, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(22, 1) = Frm1.Result(3) : Frm1.ResultGenArray(22, 2) = Frm1.Result(6) : Frm1.ResultGenArray(22, 3) = Frm1.Result(8) : Frm1.ResultGenArray(22, 4) = Frm1.Result(9) : Frm1.ResultGenArray(22, 5) = Frm1.Result(10) : Frm1.ResultGenArray(22, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(23, 1) = Frm1.Result(4) : Frm1.ResultGenArray(23, 2) = Frm1.Result(6) : Frm1.ResultGenArray(23, 3) = Frm1.Result(7) : Frm1.ResultGenArray(23, 4) = Frm1.Result(10) : Frm1.ResultGenArray(23, 5) = Frm1.Result(11) : Frm1.ResultGenArray(23, 6) = Frm1.Result(13)
        Frm1.ResultGenArray(24, 1) = Frm1.Result(4) : Frm1.ResultGenArray(24, 2) = Frm1.Result(7) : Frm1.ResultGenArray(24, 3) = Frm1.Result(8) : Frm1.ResultGenArray(24, 4) = Frm1.Result(10) : Frm1.ResultGenArray(24, 5) = Frm1.Result(12) : Frm1.ResultGenArray(24, 6) = Frm1.Result(14)
        ' This is the only row in the method whose leading position is above 4, and it is the
        ' highest row index written anywhere in these methods. Row 25 requires tickets + 1 to be
        ' at least 25.
        Frm1.ResultGenArray(25, 1) = Frm1.Result(7) : Frm1.ResultGenArray(25, 2) = Frm1.Result(8) : Frm1.ResultGenArray(25, 3) = Frm1.Result(11) : Frm1.ResultGenArray(25, 4) = Frm1.Result(12) : Frm1.ResultGenArray(25, 5) = Frm1.Result(13) : Frm1.ResultGenArray(25, 6) = Frm1.Result(14)

    End Sub

End Class
