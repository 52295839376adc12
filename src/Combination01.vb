' Fills the ResultGenArray of a frmMark6 with fixed sets of six values taken from that form's
' Result array, one set per row. Instance or Instance2 must run first to point Frm1 at the target
' form; until then Frm1 is Nothing and every showText method throws a NullReferenceException on
' its first line. Each showTextN_K method reads Result(1) to Result(N), where N is the digit after
' showText, and reallocates ResultGenArray to (tickets + 1, 7). It then copies a hard-coded
' pattern into rows 1 upward, columns 1 to 6. Row 0, column 0 and column 7 are never written here,
' so they keep the zero that ReDim gives a fresh Byte array.
Partial Public Class Combination01
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Target form whose Result is read and whose ResultGenArray is replaced. Only Instance or
    ''' Instance2 sets it, and a later call to either one sends all further output to the new form.
    ''' </summary>
    Dim Frm1 As frmMark6

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Keeps a reference to the form itself, so the array that ReDim creates becomes the one that
    ''' form holds from then on.
    ''' </summary>
    Public Sub Instance(ByVal frm As frmMark6)
        'Instance for frmMark6
        Frm1 = frm
    End Sub

    ''' <summary>
    ''' Reads frm.Mark6 once, at call time; if that property later points at another form, Frm1
    ''' still refers to the earlier one.
    ''' </summary>
    Public Sub Instance2(ByVal frm As frmSmart)
        'Instance for frmSmart: its sets are made in the main window it works through
        Frm1 = frm.Mark6
    End Sub

    ''' <summary>
    ''' From the seven values Result(1) to Result(7), writes four rows of six, each leaving one out.
    ''' Row 1 drops Result(4), row 2 drops Result(3), row 3 drops Result(2) and row 4 drops
    ''' Result(5), so Result(1), Result(6) and Result(7) are in every row.
    ''' </summary>
    Public Sub showText7_1(ByVal tickets As Short)
        ' ReDim without Preserve discards the previous contents and yields a zeroed Byte array
        ' with rows 0 to tickets + 1. This method writes up to row 4, so tickets must be at least
        ' 3 or the row 4 assignments go out of range.
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        ' In every row of every method here the source indices rise from column 1 to column 6. If
        ' Result is in ascending order, each row therefore comes out sorted as well.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(7)
    End Sub

    ''' <summary>
    ''' Five rows from seven values, with rows 1 to 5 dropping Result(6), Result(5), Result(4),
    ''' Result(3) and Result(2) in turn. Result(1) and Result(7) are in every row. With tickets = 4
    ''' the array spans rows 0 to 5, just enough for row 5.
    ''' </summary>
    Public Sub showText7_2(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(7)
    End Sub

    ''' <summary>
    ''' Six rows from seven values; by row they drop Result(7), (6), (5), (4), (2) and (1).
    ''' Result(3) is therefore the one value present in all six rows. Row 6 is written, so tickets
    ''' must be at least 5.
    ''' </summary>
    Public Sub showText7_3(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(7)
        ' The only row in this method without Result(1).
        Frm1.ResultGenArray(6, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(7)
    End Sub

    ''' <summary>
    ''' Four rows from eight values, each dropping two: (5,7), (1,4), (6,8) and (2,3). The dropped
    ''' pairs cover all eight indices exactly once, so each of Result(1) to Result(8) fills three of
    ''' the 24 cells.
    ''' </summary>
    Public Sub showText8_1(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(8)
    End Sub

    ''' <summary>
    ''' Four rows from eight values, where each row drops one adjacent pair: (7,8), (5,6), (3,4) and
    ''' then (1,2). As in showText8_1, each value fills three of the 24 cells, and row 1 is
    ''' Result(1) to Result(6) in order.
    ''' </summary>
    Public Sub showText8_2(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(8)
        ' The only row here without Result(1) and Result(2).
        Frm1.ResultGenArray(4, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(8)
    End Sub

    ''' <summary>
    ''' Seven rows from eight values. The dropped pairs by row are (6,8), (4,5), (3,8), (3,6),
    ''' (2,7), (1,5) and (1,4). Writing row 7 needs tickets of at least 6.
    ''' </summary>
    Public Sub showText8_3(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(8)
        ' Rows 6 and 7 are the only ones that leave out Result(1).
        Frm1.ResultGenArray(6, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(8)
    End Sub


    ''' <summary>
    ''' Twelve rows from eight values, the largest pattern in this class, so tickets must be at
    ''' least 11. Rows are ordered by their dropped pairs: (6,8), (5,7), (4,8), (4,6), (3,7), (3,5),
    ''' (2,8), (2,6), (2,4), (1,7), (1,5) and (1,3).
    ''' </summary>
    Public Sub showText8_4(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(8)
        ' Rows 1 to 6 all begin with Result(1), Result(2). From here on each row leaves out
        ' Result(2), and rows 10 to 12 leave out Result(1) too.
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(10, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(8)
    End Sub

    ''' <summary>
    ''' Three rows from nine values, each dropping three: row 1 drops (4,6,8), row 2 drops (2,5,6)
    ''' and row 3 drops (1,3,9). Result(7) is in every row and Result(6) in only one, so the 18
    ''' cells are not spread evenly across the nine values.
    ''' </summary>
    Public Sub showText9_1(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(8)
    End Sub

    ''' <summary>
    ''' Three rows from nine values that overlap in blocks: {1,2,3,4,5,9}, {1,2,3,6,7,8} and
    ''' {4,5,6,7,8,9}. Each of Result(1) to Result(9) appears in exactly two rows, so the 18 cells
    ''' are spread evenly.
    ''' </summary>
    Public Sub showText9_2(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(9)
    End Sub

    ''' <summary>
    ''' Seven rows from nine values. Rows 1 to 4 share Result(2), (5), (6), (7) and (9) and differ
    ''' only in the sixth value, which is Result(1), (3), (4) and (8) in turn, placed in column
    ''' order by index.
    ''' </summary>
    Public Sub showText9_3(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(9)
        ' Rows 5 to 7 are separate mixes, and each of them contains Result(1), Result(3),
        ' Result(4) and Result(8).
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(6)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(8)
    End Sub

    ''' <summary>
    ''' Seven rows from nine values in two blocks. Rows 1 to 3 keep Result(1) to Result(5) and add
    ''' Result(6), (7) or (8) as the sixth.
    ''' </summary>
    Public Sub showText9_4(ByVal tickets As Short)
        ReDim Frm1.ResultGenArray(tickets + 1, 7) '6 horizontal lines and 1 vertical line
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(6)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(4)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(5)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(8)
        ' Rows 4 to 7 keep Result(6) to Result(9) and add the pairs (1,2), (3,4), (3,5) and (4,5)
        ' in that order.
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(9)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(8)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(9)
    End Sub

    ''' <summary>
    ''' The pieces that write bare ResultGenArray and Result mean the arrays of the form handed
    ''' to Instance; ReDim goes through the setter.
    ''' </summary>
    Private Property ResultGenArray() As Byte(,)
        Get
            ' Returns the current array reference held by Frm1, so element writes through it
            ' change that form's array directly.
            Return Frm1.ResultGenArray
        End Get
        Set(ByVal value As Byte(,))
            ' Replaces the array the form holds; anything still holding the old reference keeps
            ' seeing the old contents.
            Frm1.ResultGenArray = value
        End Set
    End Property

    Private ReadOnly Property Result() As Byte()
        Get
            ' Callers can change elements of Result through this, but have no setter to swap the
            ' array itself. Like the other members it throws if Frm1 is still Nothing.
            Return Frm1.Result
        End Get
    End Property
End Class
