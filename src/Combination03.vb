' Copies 28 entries of the frmMark6 form's Result array into 31 six-entry rows of that form's
' ResultGenArray, following a hard-coded table of index combinations. Instance stores the target
' form, and showText28_1 reads and writes only through that stored reference. Instance therefore
' has to run first, or every access to Frm1 fails with a NullReferenceException. The two private
' properties forward to the same two arrays on the stored form, and the class keeps no state of
' its own beyond that reference.
Partial Public Class Combination03

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form whose ResultGenArray is rebuilt and whose Result entries are read; it stays Nothing
    ''' until Instance is called.
    ''' </summary>
    Dim Frm1 As frmMark6

    ''' <summary>
    ''' Only stores the reference, with no copy and no check, so calling Instance again with another
    ''' form sends every later write to that form's arrays.
    ''' </summary>
    Sub Instance(ByVal frm As frmMark6)
        Me.Frm1 = frm
    End Sub

    Public Sub showText28_1(ByVal tickets As Int16)
        ' ReDim without Preserve discards earlier contents and sets upper bounds of tickets + 1
        ' and 7, giving tickets + 2 rows and 8 columns. Rows 1 to 31 are filled below, so tickets
        ' must be at least 30, or the first row past the bound throws IndexOutOfRangeException;
        ' with tickets = 30 the upper bound is exactly 31. Row 0, columns 0 and 7, and any rows
        ' above 31 keep the Byte default of 0.
        ReDim Frm1.ResultGenArray(tickets + 1, 7)

        ' Each row takes six Result entries, in ascending index order, into columns 1 to 6. Result
        ' must have an upper bound of at least 28, since index 28 is read later. Entries are
        ' stored as they are at this moment, so later changes to Result do not reach these rows.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(26)

        ' Rows 1 to 14, together with rows 28 and 31, draw only from indices 1, 2, 3, 4, 8, 12,
        ' 13, 16, 17, 18, 20, 21, 23, 24, 25 and 26. No row mixes these with the other twelve
        ' indices.
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(7, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(20)

        Frm1.ResultGenArray(8, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(23)

        Frm1.ResultGenArray(9, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(10, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(11, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(24)

        Frm1.ResultGenArray(12, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(13, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(17)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(18)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(23)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(25)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(26)

        Frm1.ResultGenArray(14, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(16)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(26)

        ' Rows 15 to 27, 29 and 30 draw only from indices 5, 6, 7, 9, 10, 11, 14, 15, 19, 22, 27
        ' and 28, a pool disjoint from the one used by rows 1 to 14. Changing an index here to one
        ' from the other pool would break that split.
        Frm1.ResultGenArray(15, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(16, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(17, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(18, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(19, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(20, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(27)

        Frm1.ResultGenArray(21, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(22, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(23, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(24, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(19)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(25, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(19)

        Frm1.ResultGenArray(26, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(22)

        Frm1.ResultGenArray(27, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(27, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(27, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(27, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(27, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(27, 6) = Frm1.Result(27)

        ' Row 28 belongs to the first pool (indices 8, 13, 20, 21, 23, 25) even though it sits
        ' among rows of the second pool. The table is sorted by first index, then second, not by
        ' pool, which is why 8 falls between 7 and 9.
        Frm1.ResultGenArray(28, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(28, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(28, 3) = Frm1.Result(20)
        Frm1.ResultGenArray(28, 4) = Frm1.Result(21)
        Frm1.ResultGenArray(28, 5) = Frm1.Result(23)
        Frm1.ResultGenArray(28, 6) = Frm1.Result(25)

        Frm1.ResultGenArray(29, 1) = Frm1.Result(9)
        Frm1.ResultGenArray(29, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(29, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(29, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(29, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(29, 6) = Frm1.Result(28)

        Frm1.ResultGenArray(30, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(30, 2) = Frm1.Result(14)
        Frm1.ResultGenArray(30, 3) = Frm1.Result(19)
        Frm1.ResultGenArray(30, 4) = Frm1.Result(22)
        Frm1.ResultGenArray(30, 5) = Frm1.Result(27)
        Frm1.ResultGenArray(30, 6) = Frm1.Result(28)

        ' Row 31 is the last row written and sets the minimum size the ReDim must reach. Any row
        ' added after it needs the tickets + 1 bound to cover the new row number as well.
        Frm1.ResultGenArray(31, 1) = Frm1.Result(12)
        Frm1.ResultGenArray(31, 2) = Frm1.Result(16)
        Frm1.ResultGenArray(31, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(31, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(31, 5) = Frm1.Result(24)
        Frm1.ResultGenArray(31, 6) = Frm1.Result(25)

    End Sub

    ''' <summary>
    ''' The pieces that write bare ResultGenArray and Result mean the arrays of the form handed
    ''' to Instance; ReDim goes through the setter.
    ''' </summary>
    Private Property ResultGenArray() As Byte(,)
        Get
            ' Returns whatever array the stored form holds now, so it reflects the ReDim done by
            ' showText28_1.
            Return Frm1.ResultGenArray
        End Get
        Set(ByVal value As Byte(,))
            ' Replaces the form's own array, so the form and this class both see the new array
            ' from then on; Frm1 must already be set.
            Frm1.ResultGenArray = value
        End Set
    End Property

    Private ReadOnly Property Result() As Byte()
        Get
            ' Read-only, so code here cannot replace the form's Result array through this
            ' property, although element reads through it go straight to Frm1.Result.
            Return Frm1.Result
        End Get
    End Property
End Class
