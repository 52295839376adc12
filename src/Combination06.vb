Partial Public Class Combination06
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes parts 14 to 20 of the 51-part ticket set for 49 balls, match 5, drawn 6, into Frm1's
    ''' ticket array through FillCover. Instance must run first, and so must part 1, since only part
    ''' 1 builds the set and picks the row for each ticket.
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

    Public Sub showText49_3_14(ByVal tickets As Integer)
        ' Part 14 writes set tickets 13*n\51 to 14*n\51-1 of the n built; with n = 102 that is
        ' tickets 26 and 27.
        FillCover(Frm1, 49, 5, 6, 14, 51)
    End Sub

    Public Sub showText49_3_15(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 15, 51)
    End Sub

    Public Sub showText49_3_16(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 16, 51)
    End Sub

    Public Sub showText49_3_17(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 17, 51)
    End Sub

    Public Sub showText49_3_18(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 18, 51)
    End Sub

    Public Sub showText49_3_19(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 19, 51)
    End Sub

    Public Sub showText49_3_20(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 20, 51)
    End Sub

End Class
