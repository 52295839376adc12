' Declares this form's controls and its private state, and supplies the constructor and disposal
' logic. The constructor builds the base Form first, then runs InitializeComponent to create the
' declared controls. Dispose releases the components container only during explicit disposal, then
' always defers to the base Form.
Option Strict Off
Option Explicit On
Partial Public Class frmHeadTail
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public Sub New()
		' The base Form must exist before InitializeComponent adds controls to it, so this call
		' comes first.
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True on an explicit Dispose call and False from the finalizer, where other
		' managed objects may already be gone, so the container is released only in the True case.
		If Disposing Then
			' components stays Nothing when the designer created no container, and this check
			' avoids a NullReferenceException then.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' The base call runs on both paths, so the Form's own resources are always released.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' WithEvents lets Handles clauses elsewhere in this partial class bind to these controls'
	''' events.
	''' </summary>
	Friend WithEvents cmdPause As System.Windows.Forms.Button
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents chkShowUpdateStatus As System.Windows.Forms.CheckBox
	Friend WithEvents cmdExit As System.Windows.Forms.Button
	Friend WithEvents lblProgress As System.Windows.Forms.Label
	Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
	Friend WithEvents grpMaxMin As System.Windows.Forms.GroupBox
	Friend WithEvents lblMax As System.Windows.Forms.Label
	Friend WithEvents lblMin As System.Windows.Forms.Label
	Friend WithEvents lblMaxCount As System.Windows.Forms.Label
	Friend WithEvents rtbStatistic As System.Windows.Forms.RichTextBox
	Friend WithEvents chkShowBallEffect As System.Windows.Forms.CheckBox
	Friend WithEvents grpSumStatistic As System.Windows.Forms.GroupBox
	Friend WithEvents btnAdd6 As System.Windows.Forms.Button
	Friend WithEvents btnAdd2 As System.Windows.Forms.Button
	Friend WithEvents btnAdd4 As System.Windows.Forms.Button
	Friend WithEvents btnAdd8 As System.Windows.Forms.Button
	Friend WithEvents btnAdd9 As System.Windows.Forms.Button
	Friend WithEvents btnAdd7 As System.Windows.Forms.Button
	Friend WithEvents btnAdd3 As System.Windows.Forms.Button
	Friend WithEvents btnAdd1 As System.Windows.Forms.Button
	Friend WithEvents btnAdd5 As System.Windows.Forms.Button
	Friend WithEvents btnAdd10 As System.Windows.Forms.Button
	Friend WithEvents btnDistancePercentage As System.Windows.Forms.Button
	Friend WithEvents btn40 As System.Windows.Forms.Button
	Friend WithEvents btn0 As System.Windows.Forms.Button
	Friend WithEvents btn10 As System.Windows.Forms.Button
	Friend WithEvents btn20 As System.Windows.Forms.Button
	Friend WithEvents btn30 As System.Windows.Forms.Button
	Friend WithEvents pbr1_10 As System.Windows.Forms.ProgressBar
	Friend WithEvents pbr41_50 As System.Windows.Forms.ProgressBar
	Friend WithEvents pbr11_20 As System.Windows.Forms.ProgressBar
	Friend WithEvents pbr21_30 As System.Windows.Forms.ProgressBar
	Friend WithEvents pbr31_40 As System.Windows.Forms.ProgressBar
	''' <summary>
	''' These labels are Public, unlike the Friend controls around them, so code outside this
	''' assembly can also reach them.
	''' </summary>
	Public WithEvents lblPercent41_50 As System.Windows.Forms.Label
	Public WithEvents lblPercent1_10 As System.Windows.Forms.Label
	Public WithEvents lblPercent11_20 As System.Windows.Forms.Label
	Public WithEvents lblPercent21_30 As System.Windows.Forms.Label
	Public WithEvents lblPercent31_40 As System.Windows.Forms.Label
	Friend WithEvents lblDistance1_10 As System.Windows.Forms.Label
	Friend WithEvents lblDistance11_20 As System.Windows.Forms.Label
	Friend WithEvents lblDistance21_30 As System.Windows.Forms.Label
	Friend WithEvents lblDistance31_40 As System.Windows.Forms.Label
#End Region
	Private Const RECENTYEAR As Short = 2026
	Private Frm1 As frmMark6
	Private Frm2 As frmFilter
	Private cancelGeneration As Boolean
	Private startTime As Date
	Private lastCount As Double
	Private lastCalculateSec As Short
	Private time As Double
	Private statusHi As Date
	''' <summary>
	''' VB array bounds are upper indices, so this holds 158 rows (0 to 157) by 9 columns (0 to 8).
	''' </summary>
	Private ResultPassArray(157, 8) As Short
	Private numberDraw As Short
	''' <summary>
	''' Holds 51 elements, indexed 0 to 50.
	''' </summary>
	Private distanceArray(50) As Short
	''' <summary>
	''' These Public fields can be read and set directly by other classes.
	''' </summary>
	Public buttonToResume As System.Windows.Forms.Button
	Public compareType As String
	Public filterCurrent As frmMark6.filter_Structure
End Class
