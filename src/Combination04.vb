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

End Class
