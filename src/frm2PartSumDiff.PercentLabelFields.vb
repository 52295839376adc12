' Declares nine public labels on a Windows Forms window, each named for a ten-percent band from
' 51-60 through 131-140, with WithEvents so the form's Handles clauses can attach to their events.
Option Strict Off
Option Explicit On
Partial Public Class frm2PartSumDiff
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' The declarations are not in numeric order, so each label is identified by the band in its
	''' name, not by its position in this list.
	''' </summary>
	Public WithEvents lblPercent71_80 As System.Windows.Forms.Label
	Public WithEvents lblPercent81_90 As System.Windows.Forms.Label
	Public WithEvents lblPercent91_100 As System.Windows.Forms.Label
	Public WithEvents lblPercent51_60 As System.Windows.Forms.Label
	Public WithEvents lblPercent61_70 As System.Windows.Forms.Label
	Public WithEvents lblPercent111_120 As System.Windows.Forms.Label
	Public WithEvents lblPercent121_130 As System.Windows.Forms.Label
	Public WithEvents lblPercent101_110 As System.Windows.Forms.Label
	Public WithEvents lblPercent131_140 As System.Windows.Forms.Label
#End Region 
End Class
