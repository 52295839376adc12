Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmSeperateGraph
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

#End Region
End Class
