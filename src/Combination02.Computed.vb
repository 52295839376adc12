Partial Public Class Combination02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 23 picks, style 7: if 4 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText23_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 23, 4, 4, 1, 1)
    End Sub

    ''' <summary>
    ''' 23 picks, style 8: if 6 of them are drawn, at least one ticket matches 5 or more.
    ''' </summary>
    Public Sub showText23_8(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 23, 5, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 23 picks, style 9: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 2 parts.
    ''' </summary>
    Public Sub showText23_9_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 23, 5, 5, 1, 2)
    End Sub

    Public Sub showText23_9_2(ByVal tickets As Integer)
        FillCover(Frm1, 23, 5, 5, 2, 2)
    End Sub

    ''' <summary>
    ''' 24 picks, style 7: if 4 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText24_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 24, 4, 4, 1, 1)
    End Sub

    ''' <summary>
    ''' 24 picks, style 8: if 6 of them are drawn, at least one ticket matches 5 or more.
    ''' </summary>
    Public Sub showText24_8(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 24, 5, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 24 picks, style 9: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 3 parts.
    ''' </summary>
    Public Sub showText24_9_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 24, 5, 5, 1, 3)
    End Sub

    Public Sub showText24_9_2(ByVal tickets As Integer)
        FillCover(Frm1, 24, 5, 5, 2, 3)
    End Sub

    Public Sub showText24_9_3(ByVal tickets As Integer)
        FillCover(Frm1, 24, 5, 5, 3, 3)
    End Sub

    ''' <summary>
    ''' 25 picks, style 7: if 4 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText25_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 25, 4, 4, 1, 1)
    End Sub

    ''' <summary>
    ''' 25 picks, style 8: if 6 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 2 parts.
    ''' </summary>
    Public Sub showText25_8_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 25, 5, 6, 1, 2)
    End Sub

    Public Sub showText25_8_2(ByVal tickets As Integer)
        FillCover(Frm1, 25, 5, 6, 2, 2)
    End Sub

    ''' <summary>
    ''' 25 picks, style 9: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 3 parts.
    ''' </summary>
    Public Sub showText25_9_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 25, 5, 5, 1, 3)
    End Sub

    Public Sub showText25_9_2(ByVal tickets As Integer)
        FillCover(Frm1, 25, 5, 5, 2, 3)
    End Sub

    Public Sub showText25_9_3(ByVal tickets As Integer)
        FillCover(Frm1, 25, 5, 5, 3, 3)
    End Sub

    ''' <summary>
    ''' 26 picks, style 7: if 4 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText26_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 26, 4, 4, 1, 1)
    End Sub

    ''' <summary>
    ''' 27 picks, style 6: if 5 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText27_6(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 27, 4, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 27 picks, style 7: if 4 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText27_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 27, 4, 4, 1, 1)
    End Sub

End Class
