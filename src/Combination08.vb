Partial Public Class Combination08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes parts 28 to 34 of the 51-part set for 49 balls, match 5, drawn 6 via FillCover,
    ''' reading the kept set and row map. Slices come from integer division, so when the ticket
    ''' count is not a multiple of 51, neighbouring parts can differ by one ticket.
    ''' </summary>
    Private Frm1 As frmMark6

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Frm1 stays Nothing until this runs; the showText parts read and write its arrays.
    ''' </summary>
    Public Sub Instance(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    Public Sub showText49_3_28(ByVal tickets As Integer)
        ' With n = 100, part 28 writes tickets 27*100\51 = 52 to 28*100\51-1 = 53.
        FillCover(Frm1, 49, 5, 6, 28, 51)
    End Sub

    Public Sub showText49_3_29(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 29, 51)
    End Sub

    Public Sub showText49_3_30(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 30, 51)
    End Sub

    Public Sub showText49_3_31(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 31, 51)
    End Sub

    Public Sub showText49_3_32(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 32, 51)
    End Sub

    Public Sub showText49_3_33(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 33, 51)
    End Sub

    Public Sub showText49_3_34(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 34, 51)
    End Sub

End Class
