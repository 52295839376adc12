Partial Public Class Combination03
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 28 picks, style 6: if 5 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText28_6(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 28, 4, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 28 picks, style 7: if 4 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText28_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 28, 4, 4, 1, 1)
    End Sub

    ''' <summary>
    ''' 29 picks, style 6: if 5 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText29_6(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 29, 4, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 29 picks, style 7: if 4 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText29_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 29, 4, 4, 1, 1)
    End Sub

    ''' <summary>
    ''' 30 picks, style 6: if 5 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText30_6(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 30, 4, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 30 picks, style 7: if 4 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText30_7(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 30, 4, 4, 1, 1)
    End Sub

    ''' <summary>
    ''' 31 picks, style 4: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText31_4(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 31, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 31 picks, style 5: if 5 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText31_5(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 31, 4, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 32 picks, style 4: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText32_4(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 32, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 32 picks, style 5: if 5 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText32_5(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 32, 4, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 33 picks, style 3: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText33_3(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 33, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 33 picks, style 4: if 5 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText33_4(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 33, 4, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 34 picks, style 3: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText34_3(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 34, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 34 picks, style 4: if 5 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText34_4(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 34, 4, 5, 1, 1)
    End Sub

    ''' <summary>
    ''' 35 picks, style 4: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText35_4(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 35, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 36 picks, style 3: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText36_3(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 36, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 37 picks, style 2: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText37_2(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 37, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 38 picks, style 2: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText38_2(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 38, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 39 picks, style 2: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText39_2(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 39, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 40 picks, style 3: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText40_3(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 40, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 41 picks, style 2: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText41_2(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 41, 4, 6, 1, 1)
    End Sub

    ''' <summary>
    ''' 42 picks, style 2: if 6 of them are drawn, at least one ticket matches 4 or more.
    ''' </summary>
    Public Sub showText42_2(ByVal tickets As Integer)
        ReDim Frm1.ResultGenArray(tickets + 1, 7)
        FillCover(Frm1, 42, 4, 6, 1, 1)
    End Sub

End Class
