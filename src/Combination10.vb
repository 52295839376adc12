Partial Public Class Combination10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes parts 42 to 48 of the 51-part set for 49 balls, match 5, drawn 6 via FillCover. Each
    ''' ticket's six positions become balls by looking them up in Frm1.Result when that part runs,
    ''' so a part takes the balls that Result holds at that moment.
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

    Public Sub showText49_3_42(ByVal tickets As Integer)
        ' With n = 102, part 42 writes tickets 41*102\51 = 82 to 42*102\51-1 = 83.
        FillCover(Frm1, 49, 5, 6, 42, 51)
    End Sub

    Public Sub showText49_3_43(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 43, 51)
    End Sub

    Public Sub showText49_3_44(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 44, 51)
    End Sub

    Public Sub showText49_3_45(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 45, 51)
    End Sub

    Public Sub showText49_3_46(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 46, 51)
    End Sub

    Public Sub showText49_3_47(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 47, 51)
    End Sub

    Public Sub showText49_3_48(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 48, 51)
    End Sub

End Class
