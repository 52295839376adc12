' Centers the about dialog over the main form and falls back to the primary screen's center when
' that would push it past a screen edge. When the dialog closes, it re-enables the main form's
' help button and menu item. Instance1 must run before the dialog loads, because both Load and
' Closed use the stored form.
Imports System.Math, System.Windows.Forms.Screen

Public NotInheritable Class AboutBox

    Private Frm1 As frmMain

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Left = Frm1.Left + (Frm1.Width / 2) - (Me.Width / 2)
        ' Or evaluates both sides, and Right already reflects the new Left.
        If Me.Left < 1 Or Me.Right > PrimaryScreen.Bounds.Width Then
            Me.Left = PrimaryScreen.Bounds.Width / 2 - Me.Width / 2
        End If
        Me.Top = Frm1.Top + (Frm1.Height / 2) - (Me.Height / 2)
        If Me.Top < 1 Or Me.Bottom > PrimaryScreen.Bounds.Height Then
            Me.Top = PrimaryScreen.Bounds.Height / 2 - Me.Height / 2
        End If
        Me.Show()
        cmdExit.Focus()
    End Sub
    Public Sub Instance1(ByVal frm As frmMain)
        Frm1 = frm
    End Sub

    Private Sub AboutBox_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Frm1.btnHelp.Enabled = True
        Frm1.關於AToolStripMenuItem.Enabled = True
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
