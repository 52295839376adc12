' Holds the instance state and controls of a Windows Forms form: three fixed-size Short arrays, a
' constructor that builds the base form before the designer setup runs, a Dispose override that
' releases the designer component container, and public WithEvents fields for picture boxes and
' radio buttons. With Option Strict Off, wider numeric values can be stored into the Short arrays
' without an explicit conversion, so a value outside -32768 to 32767 fails only at run time with
' an overflow error.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmSeperateGraph
	Inherits System.Windows.Forms.Form
		

    ''' <summary>
    ''' VB array bounds are inclusive, so this is 158 rows (0 to 157) by 9 columns (0 to 8), 1422
    ''' Short values, all zero until written.
    ''' </summary>
    Dim ResultPassArray(157, 8) As Short
	''' <summary>
	''' Indexes run 0 through 101, giving 102 elements.
	''' </summary>
	Dim separateSum(101) As Short
	''' <summary>
	''' 51 rows (0 to 50) by 102 columns (0 to 101); the column range matches the index range of
	''' separateSum, so a column index valid here is also valid there.
	''' </summary>
	Dim separate(50, 101) As Short
#Region "Windows Form Designer generated code "
	Public Sub New()
		' The base Form must be fully constructed before the designer setup runs against it.
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is False when called from the finalizer, so the component container is
		' released only on explicit disposal.
		If Disposing Then
			' This check keeps a Nothing container from raising a NullReferenceException.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Base disposal runs whether Disposing is True or False, so the inherited form cleanup is
		' never skipped.
		MyBase.Dispose(Disposing)
	End Sub
    ''' <summary>
    ''' The picture boxes are numbered img1 to img49, each number used once though declared out of
    ''' order; WithEvents lets Handles clauses attach to them, and each field is Nothing until it is
    ''' assigned.
    ''' </summary>
    Public WithEvents img1 As System.Windows.Forms.PictureBox
    Public WithEvents img5 As System.Windows.Forms.PictureBox
    Public WithEvents img4 As System.Windows.Forms.PictureBox
    Public WithEvents img3 As System.Windows.Forms.PictureBox
    Public WithEvents img2 As System.Windows.Forms.PictureBox
    Public WithEvents img7 As System.Windows.Forms.PictureBox
    Public WithEvents img6 As System.Windows.Forms.PictureBox
    Public WithEvents img8 As System.Windows.Forms.PictureBox
    Public WithEvents img9 As System.Windows.Forms.PictureBox
    Public WithEvents img10 As System.Windows.Forms.PictureBox
    Public WithEvents img13 As System.Windows.Forms.PictureBox
    Public WithEvents img14 As System.Windows.Forms.PictureBox
    Public WithEvents img15 As System.Windows.Forms.PictureBox
    Public WithEvents img12 As System.Windows.Forms.PictureBox
    Public WithEvents img11 As System.Windows.Forms.PictureBox
    Public WithEvents img17 As System.Windows.Forms.PictureBox
    Public WithEvents img18 As System.Windows.Forms.PictureBox
    Public WithEvents img19 As System.Windows.Forms.PictureBox
    Public WithEvents img16 As System.Windows.Forms.PictureBox
    Public WithEvents img20 As System.Windows.Forms.PictureBox
    Public WithEvents img23 As System.Windows.Forms.PictureBox
    Public WithEvents img24 As System.Windows.Forms.PictureBox
    Public WithEvents img25 As System.Windows.Forms.PictureBox
    Public WithEvents img22 As System.Windows.Forms.PictureBox
    Public WithEvents img21 As System.Windows.Forms.PictureBox
    Public WithEvents img28 As System.Windows.Forms.PictureBox
    Public WithEvents img29 As System.Windows.Forms.PictureBox
    Public WithEvents img30 As System.Windows.Forms.PictureBox
    Public WithEvents img27 As System.Windows.Forms.PictureBox
    Public WithEvents img26 As System.Windows.Forms.PictureBox
    Public WithEvents img33 As System.Windows.Forms.PictureBox
    Public WithEvents img34 As System.Windows.Forms.PictureBox
    Public WithEvents img35 As System.Windows.Forms.PictureBox
    Public WithEvents img32 As System.Windows.Forms.PictureBox
    Public WithEvents img31 As System.Windows.Forms.PictureBox
    Public WithEvents img36 As System.Windows.Forms.PictureBox
    Public WithEvents img38 As System.Windows.Forms.PictureBox
    Public WithEvents img39 As System.Windows.Forms.PictureBox
    Public WithEvents img40 As System.Windows.Forms.PictureBox
    Public WithEvents img37 As System.Windows.Forms.PictureBox
    Public WithEvents img41 As System.Windows.Forms.PictureBox
    Public WithEvents img43 As System.Windows.Forms.PictureBox
    Public WithEvents img44 As System.Windows.Forms.PictureBox
    Public WithEvents img45 As System.Windows.Forms.PictureBox
    Public WithEvents img42 As System.Windows.Forms.PictureBox
    Public WithEvents img46 As System.Windows.Forms.PictureBox
    Public WithEvents img47 As System.Windows.Forms.PictureBox
    Public WithEvents img48 As System.Windows.Forms.PictureBox
    Public WithEvents img49 As System.Windows.Forms.PictureBox
    Public WithEvents opt49 As System.Windows.Forms.RadioButton
    Public WithEvents optALL As System.Windows.Forms.RadioButton
#End Region
End Class
