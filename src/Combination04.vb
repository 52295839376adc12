Partial Public Class Combination04
    Inherits System.Windows.Forms.Form

    Private Frm1 As frmMark6

    Public Sub New()
        MyBase.New()

    End Sub

    ''' <summary>
    ''' Frm1 stays Nothing until this runs; a later call replaces it.
    ''' </summary>
    Public Sub Instance(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub


    ''' <summary>
    ''' 49 picks, style 2: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' The set is computed here and written in 2 parts.
    ''' </summary>
    Public Sub showText49_2_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 49, 4, 6, 1, 2)
    End Sub

    Public Sub showText49_2_2(ByVal tickets As Integer)
        FillCover(Frm1, 49, 4, 6, 2, 2)
    End Sub

    ''' <summary>
    ''' 49 picks, style 3: if 6 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 51 parts.
    ''' </summary>
    Public Sub showText49_3_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 49, 5, 6, 1, 51)
    End Sub

    Public Sub showText49_3_2(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 2, 51)
    End Sub

    Public Sub showText49_3_3(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 3, 51)
    End Sub

    Public Sub showText49_3_4(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 4, 51)
    End Sub

    Public Sub showText49_3_5(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 5, 51)
    End Sub

    Public Sub showText49_3_6(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 6, 51)
    End Sub
End Class
