' Builds a fixed table of 27 six-number rows by copying chosen entries of Frm1.Result into
' Frm1.ResultGenArray. The one method reallocates the target array and then writes rows 1 to 27,
' columns 1 to 6, each cell taken from a hard-coded Result index between 1 and 27. Both arrays are
' reached through Frm1, so Result must already be filled before the call, and any later reader of
' ResultGenArray sees only the new table. The only input is the row bound passed as tickets.
Partial Public Class Combination02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The tickets value only sets the upper bound of the first dimension, at tickets + 1. It does
    ''' not limit how many rows are written: all 27 rows are always filled. So tickets must be at
    ''' least 26, or the row 27 writes raise IndexOutOfRangeException. With tickets = 26 the bound
    ''' is 27, which is exactly enough.
    ''' </summary>
    Public Sub showText27_1(ByVal tickets As Short)

        ' ReDim without Preserve allocates a fresh array with indices 0 to tickets + 1 by 0 to 7,
        ' so the previous table is discarded. Row 0, column 0 and column 7 are never written here,
        ' nor are rows above 27 when tickets exceeds 26, so those cells keep the element type's
        ' default. Frm1.Result needs an upper bound of at least 27, because index 27 is read.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        'Op 1.1
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(22)
        'Op 1.2
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(20)
        'Op 1.3
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(17)
        'Op 1.4
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(27)
        'Op 1.5
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(25)
        'Op 1.6
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(27)
        'Op 1.7
        Frm1.ResultGenArray(7, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(25)
        'Op 1.8
        Frm1.ResultGenArray(8, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(22)
        'Op 1.9
        Frm1.ResultGenArray(9, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(27)
        'Op 1.10
        Frm1.ResultGenArray(10, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(27)
        'Op 1.11
        Frm1.ResultGenArray(11, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(25)
        'Op 1.12
        Frm1.ResultGenArray(12, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(27)
        'Op 1.13
        Frm1.ResultGenArray(13, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(27)
        'Op 1.14
        Frm1.ResultGenArray(14, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(22)
        'Op 1.15
        Frm1.ResultGenArray(15, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(18)
        'Op 1.16
        Frm1.ResultGenArray(16, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(25)
        'Op 1.17
        Frm1.ResultGenArray(17, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(23)
        'Op 1.18
        Frm1.ResultGenArray(18, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(26)
        'Op 1.19
        Frm1.ResultGenArray(19, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(23)
        'Op 1.20
        Frm1.ResultGenArray(20, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(26)
        'Op 1.21
        Frm1.ResultGenArray(21, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(24)
        'Op 1.22
        Frm1.ResultGenArray(22, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(26)
        'Op 1.23
        Frm1.ResultGenArray(23, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(24)
        'Op 1.24
        Frm1.ResultGenArray(24, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(26)
        'Op 1.25
        Frm1.ResultGenArray(25, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(21)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(26)
        'Op 1.26
        Frm1.ResultGenArray(26, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(26)
        'Op 1.27
        Frm1.ResultGenArray(27, 1) = Frm1.Result(11)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(24)
    End Sub

End Class
