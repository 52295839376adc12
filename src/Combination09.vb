Partial Public Class Combination09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes parts 35 to 41 of the 51-part set for 49 balls, match 5, drawn 6 through FillCover.
    ''' When the built set holds fewer than 51 tickets, some parts get an empty slice and leave the
    ''' ticket array as it is.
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

    Public Sub showText49_3_35(ByVal tickets As Integer)
        ' With n = 10, part 35 runs from 34*10\51 = 6 to 35*10\51-1 = 5, an empty range, so
        ' nothing is written.
        FillCover(Frm1, 49, 5, 6, 35, 51)
    End Sub

    Public Sub showText49_3_36(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 36, 51)
    End Sub

    Public Sub showText49_3_37(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 37, 51)
    End Sub

    Public Sub showText49_3_38(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 38, 51)
    End Sub

    Public Sub showText49_3_39(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 39, 51)
    End Sub

    Public Sub showText49_3_40(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 40, 51)
    End Sub

    Public Sub showText49_3_41(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 41, 51)
    End Sub

End Class
