' Holds the control and state declarations of a Windows Forms statistics window. The designer
' region declares progress bars, buttons and sum labels whose names end in "_2", and the disposal
' logic. The fields after it hold references to a frmMark6 and a frmFilter form, animation
' counters, a cancel flag, timing values and fixed-size Short arrays. The two public fields let
' other code read or set them.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm15Statistic
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Components are released only on an explicit Dispose; when Disposing is False, as during
		' finalization, they are skipped because they may already be collected.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Called on both paths, so the base form always releases its own resources.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to this control's events whenever the
    ''' field is assigned.
    ''' </summary>
    Friend WithEvents pbr5_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr7_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr9_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr10_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr11_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr12_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr13_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr14_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr15_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr2_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr3_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr4_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr6_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents btn5_2 As System.Windows.Forms.Button
    Friend WithEvents btn1_2 As System.Windows.Forms.Button
    Friend WithEvents btnTitle_2 As System.Windows.Forms.Button
    Friend WithEvents btn2_2 As System.Windows.Forms.Button
    Friend WithEvents btn3_2 As System.Windows.Forms.Button
    Friend WithEvents btn4_2 As System.Windows.Forms.Button
    ''' <summary>
    ''' The _2 buttons cover indices 0 to 15, plus a title button and a sum-percentage button.
    ''' </summary>
    Friend WithEvents btnSumPercentage_2 As System.Windows.Forms.Button
    Friend WithEvents btn7_2 As System.Windows.Forms.Button
    Friend WithEvents btn6_2 As System.Windows.Forms.Button
    Friend WithEvents btn10_2 As System.Windows.Forms.Button
    Friend WithEvents btn9_2 As System.Windows.Forms.Button
    Friend WithEvents btn8_2 As System.Windows.Forms.Button
    Friend WithEvents btn13_2 As System.Windows.Forms.Button
    Friend WithEvents btn14_2 As System.Windows.Forms.Button
    Friend WithEvents btn15_2 As System.Windows.Forms.Button
    Friend WithEvents btn11_2 As System.Windows.Forms.Button
    Friend WithEvents btn12_2 As System.Windows.Forms.Button
    Friend WithEvents lblSum1_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum2_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum3_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum4_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum5_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum6_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum7_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum8_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum9_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum10_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum11_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum12_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum13_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum14_2 As System.Windows.Forms.Label
    Friend WithEvents lblSum15_2 As System.Windows.Forms.Label
    Friend WithEvents pbr0_2 As System.Windows.Forms.ProgressBar
    Friend WithEvents btn0_2 As System.Windows.Forms.Button
    Friend WithEvents lblSum0_2 As System.Windows.Forms.Label
#End Region
    ''' <summary>
    ''' These are declared outside the designer region but still WithEvents, so Handles clauses bind
    ''' to them once an instance is assigned.
    ''' </summary>
    Friend WithEvents pbr0 As System.Windows.Forms.ProgressBar
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents lblSum0 As System.Windows.Forms.Label
    Private Const RECENTYEAR As Short = 2026
    ''' <summary>
    ''' A Dim at class level is Private and stays Nothing until assigned.
    ''' </summary>
    Dim Frm1 As frmMark6
    Dim Frm2 As frmFilter
    Private animationButtonCount As Short
    Private animationButtonSelect As Short
    ''' <summary>
    ''' A Boolean starts as False, so a new form begins uncancelled.
    ''' </summary>
    Private cancelGeneration As Boolean
    ''' <summary>
    ''' A Date starts as DateTime.MinValue until assigned.
    ''' </summary>
    Private startTime As Date
    Private lastCount As Double
    Private lastCalculateSec As Short
    Private time As Double
    Dim statusHi As Date
    ''' <summary>
    ''' VB bounds are inclusive upper limits, so this holds 158 rows by 9 columns (0..157, 0..8).
    ''' </summary>
    Dim ResultPassArray(157, 8) As Short
    Dim numberDraw As Short
    ''' <summary>
    ''' Holds 17 slots, indices 0 to 16.
    ''' </summary>
    Dim seqArray(16) As Short
    ''' <summary>
    ''' Has the same bounds as seqArray, so any index valid in one is valid in the other.
    ''' </summary>
    Dim seqArray_2(16) As Short
    ''' <summary>
    ''' Button is a reference type, so this field points to an existing control rather than a copy.
    ''' </summary>
    Public buttonToResume As Button
    Public compareType As String
End Class
