Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frmSeperateGraph
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Stores the given frmMark6 in Frm1; each call replaces the previous reference.
	''' </summary>
	Public Sub Instance(ByVal frm As frmMark6)
		Frm1 = frm
	End Sub

	''' <summary>
	''' Like Instance, but keeps a frmMain in Frm2, independently of Frm1.
	''' </summary>
	Public Sub Instance2(ByVal frm As frmMain)
		Frm2 = frm
	End Sub
	
End Class
