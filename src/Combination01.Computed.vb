Partial Public Class Combination01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 15 picks, style 9: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' </summary>
    Public Sub showText15_9(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 15, 5, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 16 picks, style 8: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' </summary>
    Public Sub showText16_8(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 16, 5, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 17 picks, style 9: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' showText17_9_2 holds a fixed block of the set; its rows join the computed ones.
    ''' </summary>
    Public Sub showText17_9_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        showText17_9_2(tickets)
        FillCover(Frm1, 17, 5, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 18 picks, style 9: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 2 parts.
    ''' </summary>
    Public Sub showText18_9_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 18, 5, 5, 1, 2)
    End Sub

    Public Sub showText18_9_2(ByVal tickets As Integer)
        FillCover(Frm1, 18, 5, 5, 2, 2)
    End Sub

    ''' <summary>
    ''' 19 picks, style 5: if 6 of them are drawn, at least one ticket matches 5 or more.
    ''' </summary>
    Public Sub showText19_5(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 19, 5, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 19 picks, style 6: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 2 parts.
    ''' showText19_6_3 holds a fixed block of the set; its rows join the computed ones.
    ''' </summary>
    Public Sub showText19_6_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        showText19_6_3(tickets)
        FillCover(Frm1, 19, 5, 5, 1, 2)
    End Sub

    Public Sub showText19_6_2(ByVal tickets As Integer)
        FillCover(Frm1, 19, 5, 5, 2, 2)
    End Sub

    ''' <summary>
    ''' 20 picks, style 7: if 6 of them are drawn, at least one ticket matches 5 or more.
    ''' </summary>
    Public Sub showText20_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 20, 5, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 20 picks, style 8: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 3 parts.
    ''' </summary>
    Public Sub showText20_8_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 20, 5, 5, 1, 3)
    End Sub

    Public Sub showText20_8_2(ByVal tickets As Integer)
        FillCover(Frm1, 20, 5, 5, 2, 3)
    End Sub

    Public Sub showText20_8_3(ByVal tickets As Integer)
        FillCover(Frm1, 20, 5, 5, 3, 3)
    End Sub

    ''' <summary>
    ''' 21 picks, style 7: if 6 of them are drawn, at least one ticket matches 5 or more.
    ''' showText21_7_2 holds a fixed block of the set; its rows join the computed ones.
    ''' </summary>
    Public Sub showText21_7_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        showText21_7_2(tickets)
        FillCover(Frm1, 21, 5, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 21 picks, style 8: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 4 parts.
    ''' </summary>
    Public Sub showText21_8_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 21, 5, 5, 1, 4)
    End Sub

    Public Sub showText21_8_2(ByVal tickets As Integer)
        FillCover(Frm1, 21, 5, 5, 2, 4)
    End Sub

    Public Sub showText21_8_3(ByVal tickets As Integer)
        FillCover(Frm1, 21, 5, 5, 3, 4)
    End Sub

    Public Sub showText21_8_4(ByVal tickets As Integer)
        FillCover(Frm1, 21, 5, 5, 4, 4)
    End Sub

    ''' <summary>
    ''' 22 picks, style 7: if 4 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText22_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 22, 4, 4, 1, 1)
    End Sub

    ''' <summary>
    ''' 22 picks, style 8: if 6 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 2 parts.
    ''' </summary>
    Public Sub showText22_8_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 22, 5, 6, 1, 2)
    End Sub

    Public Sub showText22_8_2(ByVal tickets As Integer)
        FillCover(Frm1, 22, 5, 6, 2, 2)
    End Sub

    ''' <summary>
    ''' 22 picks, style 9: if 5 of them are drawn, at least one ticket matches 5 or more.
    ''' The set is computed here and written in 5 parts.
    ''' </summary>
    Public Sub showText22_9_1(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 22, 5, 5, 1, 5)
    End Sub

    Public Sub showText22_9_2(ByVal tickets As Integer)
        FillCover(Frm1, 22, 5, 5, 2, 5)
    End Sub

    Public Sub showText22_9_3(ByVal tickets As Integer)
        FillCover(Frm1, 22, 5, 5, 3, 5)
    End Sub

    Public Sub showText22_9_4(ByVal tickets As Integer)
        FillCover(Frm1, 22, 5, 5, 4, 5)
    End Sub

    Public Sub showText22_9_5(ByVal tickets As Integer)
        FillCover(Frm1, 22, 5, 5, 5, 5)
    End Sub

End Class
