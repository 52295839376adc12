Partial Public Class frmTwoInSameDraw
    Inherits Form

    ''' <summary>
    ''' Stores the given form in Frm1, replacing any earlier reference.
    ''' </summary>
    Public Sub Instance(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub
    ''' <summary>
    ''' Stores the given form in Frm2, independently of Instance.
    ''' </summary>
    Public Sub Instance2(ByVal frm As frmMain)
        Frm2 = frm
    End Sub

End Class
