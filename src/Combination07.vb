Partial Public Class Combination07
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes parts 21 to 27 of the 51-part set for 49 balls, match 5, drawn 6 through FillCover.
    ''' Each part fills only its own slice, into rows chosen during part 1, so once part 1 has run
    ''' these parts may be called in any order.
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

    Public Sub showText49_3_21(ByVal tickets As Integer)
        ' With n = 102 tickets, part 21 writes tickets 20*102\51 = 40 to 21*102\51-1 = 41.
        FillCover(Frm1, 49, 5, 6, 21, 51)
    End Sub

    Public Sub showText49_3_22(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 22, 51)
    End Sub

    Public Sub showText49_3_23(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 23, 51)
    End Sub

    Public Sub showText49_3_24(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 24, 51)
    End Sub

    Public Sub showText49_3_25(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 25, 51)
    End Sub

    Public Sub showText49_3_26(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 26, 51)
    End Sub

    Public Sub showText49_3_27(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 27, 51)
    End Sub

End Class
