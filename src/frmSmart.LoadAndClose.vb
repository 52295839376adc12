' Centres this form over the frmMain stored by Instance1, moving it to the middle of the primary
' screen on any axis where it would cross a screen edge, and re-enables that form's btnSmart when
' it closes; Instance1 must run before loading.
Partial Public Class frmSmart
	Inherits System.Windows.Forms.Form
	Public WithEvents lbl7th As System.Windows.Forms.Label
	Public WithEvents lblPrincipal As System.Windows.Forms.Label
	Public WithEvents lblWinLose As System.Windows.Forms.Label
	Public WithEvents cmdOpen As System.Windows.Forms.Button
	
	Private Sub frmSmart_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' With Frm1 at Left 100 and Width 800, and this form 400 wide, Left becomes 100 + 400 -
		' 200 = 300.
		Me.Left = CInt(Frm1.Left + Frm1.Width / 2 - Me.Width / 2)
		' A Left of 0 also counts as off-screen.
		If (Me.Left < 1) Or (Me.Right > System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) Then
			Me.Left = CInt(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2)
		End If
		Me.Top = CInt(Frm1.Top + Frm1.Height / 2 - Me.Height / 2)
		If (Me.Top < 1) Or (Me.Bottom > System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) Then
			Me.Top = CInt(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2)
		End If
		Me.Show()
	End Sub
	
	
	Public Sub Instance1(ByVal frm As frmMain)
		Frm1 = frm
	End Sub
	
	Private Sub frmSmart_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
		Frm1.btnSmart.Enabled = True
	End Sub
End Class
