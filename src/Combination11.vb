Partial Public Class Combination11
    Inherits System.Windows.Forms.Form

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

    Public Sub showText49_3_49(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 49, 51)
    End Sub

    Public Sub showText49_3_50(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 50, 51)
    End Sub

    Public Sub showText49_3_51(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 51, 51)
    End Sub

End Class
