Option Strict Off
Option Explicit On
Partial Public Class frmTwoInSameDraw
	Inherits System.Windows.Forms.Form
End Class
