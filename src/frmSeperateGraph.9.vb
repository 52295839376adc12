Option Strict Off
Option Explicit On
Partial Public Class frmSeperateGraph
	Inherits System.Windows.Forms.Form
	
End Class
