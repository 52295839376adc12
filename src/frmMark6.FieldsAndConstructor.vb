' Holds the shared state of a ball-selection form in fixed-size arrays, counters and flags that
' the form's other partial parts read and update: last and generated results, past-result records
' with their dates and prizes, per-number statistics, prize amounts, proxy settings and paging
' positions. The constructor registers the form's default instance before building its controls,
' and Dispose releases the designer's component container. The check boxes and radio button at the
' end are declared WithEvents so handlers elsewhere can attach to them.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' VB bounds are inclusive upper indices, so this is 8 rows by 9 columns (0..7, 0..8).
	''' </summary>
	Dim lastDrawArray(7, 8) As Byte
	Public ResultGenArray(1, 7) As Byte
	Dim currentResultGenPage As Short = 1
	Dim totalResultGenPage As Short = 1
	''' <summary>
	''' 158 rows (0..157), the same row count as the date, prize and statistics arrays below, so one
	''' row index can address all of them together.
	''' </summary>
	Dim ResultPassArray(157, 8) As Short
	Dim ResultPassDateArray(157) As String
	Dim PassPrizeArray(157, 15) As String
	''' <summary>
	''' Upper bound 50 gives indices 0..50, so ball numbers up to 49 can be used directly as
	''' indices.
	''' </summary>
	Public Result(50) As Byte
	Public BallsArray(50) As Boolean
	Dim FullResultArray(50) As Boolean
	Dim Result1(8) As Byte
	''' <summary>
	''' Flag read by generation code to stop early; starts cleared.
	''' </summary>
	Dim cancelGeneration As Boolean = False
	Public nextDrawMonth As Short = 0
	Public nextDrawDay As Short = 0
	Dim lastDrawYear As Short = 0
	Dim lastDrawNumber As Short = 0
	Dim updateNews As String = " "
	Public BankerArray(6) As Byte
	Dim winArray(1, 8) As Short
	Dim winDetailArray(1) As String
	''' <summary>
	''' Paging counters start at page 1 of 1, so an empty result set still shows one page.
	''' </summary>
	Dim currentResultCheckPage As Short = 1
	Dim showingPrize As Boolean = False
	Dim totalResultCheckPage As Short = 1
	Dim totalWinCheckPage As Short = 1
	Dim totalLoseCheckPage As Short = 1
	Dim numberTotalCount(50, 4) As Short
	Dim separateCount(50) As Short
	Dim headTailArray(157) As Short
	Dim twoPartSumDiffArray(157) As Short
	Dim SumArray(157) As Short
	Dim SumLastDigitArray(157) As Short
	Dim threePartDiffSumArray(157) As Short
	Dim specialArray(157) As Short
	''' <summary>
	''' Declared with Dim rather than Const, so other code may change these amounts at run time.
	''' </summary>
	Dim forthPrize As Integer = 9600
	Dim fifthPrize As Integer = 640
	Dim sixthPrize As Integer = 320
	Dim seventhPrize As Integer = 40
	Dim probabilityArray(50, 2) As Double
	Dim probabilitySpecialArray(50, 2) As Double
	''' <summary>
	''' Proxy use is a string flag defaulting to "n", with an empty host and port 0 until set.
	''' </summary>
	Public enableProxyValue As String = "n"
	Public proxyHostValue As String = ""
	Public proxyPortValue As Integer = 0
	Dim activeFilter As Short = 1
	Dim filterCurrent As New filter_Structure
	Dim cr As New classRecords

#Region " Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		' Only the first instance can become the default; later instances leave it untouched.
		If m_vb6FormDefInstance Is Nothing Then
			' When the default instance is being created on demand, this object is that instance.
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' Otherwise the instance is adopted only if this form type declares the program's
				' entry point; any exception from that reflection lookup is swallowed and the
				' default stays unset.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Owned components are released only on an explicit Dispose, not from finalization; the
		' base call runs in both cases.
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	''' <summary>
	''' WithEvents lets Handles clauses in the other partial files bind to these ball check boxes.
	''' </summary>
	Public WithEvents chkBall38 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall1 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall49 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall48 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall47 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall46 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall45 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall44 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall43 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall42 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall40 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall39 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall37 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall36 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall35 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall34 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall33 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall32 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall31 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall30 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall29 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall28 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall27 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall26 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall25 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall23 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall22 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall21 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall20 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall19 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall18 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall17 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall16 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall15 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall14 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall13 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall12 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall11 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall9 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall8 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall7 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall6 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall5 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall4 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall3 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall2 As System.Windows.Forms.CheckBox
	''' <summary>
	''' Also WithEvents, so its change events can be handled elsewhere in the form.
	''' </summary>
	Public WithEvents optStyle3 As System.Windows.Forms.RadioButton
#End Region

End Class
