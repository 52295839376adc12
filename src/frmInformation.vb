''' <summary>
''' Dialog that centers itself on the frmMain passed to Instance1, which must be called before the
''' form loads, and re-enables that form's information button and menu item when closed.
''' </summary>
Public Class frmInformation
    Dim Frm1 As frmMain
    Private Sub frmInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Left = Frm1.Left + Frm1.Width / 2 - Me.Width / 2
        ' If the window would cross the primary screen's left or right edge, center it on the
        ' screen instead.
        If Me.Left < 1 Or Me.Right > Screen.PrimaryScreen.Bounds.Width Then Me.Left = Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2
        Me.Top = Frm1.Top + Frm1.Height / 2 - Me.Height / 2
        If Me.Top < 1 Or Me.Bottom > Screen.PrimaryScreen.Bounds.Height Then Me.Top = Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2
        Me.Show()
    End Sub
    Public Sub Instance1(ByVal frm As frmMain)
        Frm1 = frm
    End Sub

    Private Sub frmInformation_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Frm1.btnInformation.Enabled = True
        Frm1.相關資訊IToolStripMenuItem.Enabled = True
    End Sub
End Class
