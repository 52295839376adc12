' Declares the state of a Windows Forms form: two Short grids and a set of WithEvents picture
' boxes plus one radio button. The constructor builds the controls through the designer-generated
' InitializeComponent. Dispose then releases the designer's component container before handing off
' to the base Form. Option Strict Off allows late binding and implicit narrowing conversions
' anywhere in this partial class.
Option Strict Off
Option Explicit On
Partial Public Class frmTwoInSameDraw
Inherits System.Windows.Forms.Form

''' <summary>
''' VB array bounds are inclusive upper bounds, so this is 51 by 51 elements indexed 0 to 50 in each
''' dimension. Every element starts at 0 and holds values from -32768 to 32767.
''' </summary>
Public twoInSameDrawArray(50, 50) As Short
   ''' <summary>
   ''' This is 158 rows (0 to 157) by 9 columns (0 to 8). An index of 158 or 9 throws
   ''' IndexOutOfRangeException, not a silent wrap.
   ''' </summary>
   Public ResultPassArray(157, 8) As Short

   ''' <summary>
   ''' WithEvents lets methods with Handles clauses bind to each field's events. Reassigning a field
   ''' moves those handlers to the new control. Each field stays Nothing until a control is
   ''' assigned, so touching one earlier throws NullReferenceException.
   ''' </summary>
   Public WithEvents img25 As PictureBox
   Public WithEvents img22 As PictureBox
   Public WithEvents img21 As PictureBox
   Public WithEvents img17 As PictureBox
   Public WithEvents img18 As PictureBox
   Public WithEvents img23 As PictureBox
   Public WithEvents img33 As PictureBox
   Public WithEvents img34 As PictureBox
Public WithEvents img24 As System.Windows.Forms.PictureBox
Public WithEvents img35 As System.Windows.Forms.PictureBox
   Public WithEvents img19 As PictureBox
   Public WithEvents img38 As PictureBox
Public WithEvents img39 As System.Windows.Forms.PictureBox
Public WithEvents img40 As System.Windows.Forms.PictureBox
Public WithEvents img37 As System.Windows.Forms.PictureBox
Public WithEvents img13 As System.Windows.Forms.PictureBox
Public WithEvents img14 As System.Windows.Forms.PictureBox
Public WithEvents img15 As System.Windows.Forms.PictureBox
Public WithEvents img16 As System.Windows.Forms.PictureBox
Public WithEvents img20 As System.Windows.Forms.PictureBox
Public WithEvents img36 As System.Windows.Forms.PictureBox
Public WithEvents img12 As System.Windows.Forms.PictureBox
   Public WithEvents img28 As PictureBox
Public WithEvents img29 As System.Windows.Forms.PictureBox
Public WithEvents img6 As System.Windows.Forms.PictureBox
Public WithEvents img30 As System.Windows.Forms.PictureBox
   Public WithEvents img42 As PictureBox
   Public WithEvents img27 As PictureBox
Public WithEvents img41 As System.Windows.Forms.PictureBox
Public WithEvents img26 As System.Windows.Forms.PictureBox
Public WithEvents img5 As System.Windows.Forms.PictureBox
Public WithEvents img11 As System.Windows.Forms.PictureBox
Public WithEvents img8 As System.Windows.Forms.PictureBox
Public WithEvents img32 As System.Windows.Forms.PictureBox
Public WithEvents img31 As System.Windows.Forms.PictureBox
Public WithEvents img9 As System.Windows.Forms.PictureBox
Public WithEvents img4 As System.Windows.Forms.PictureBox
Public WithEvents img3 As System.Windows.Forms.PictureBox
Public WithEvents img10 As System.Windows.Forms.PictureBox
Public WithEvents img2 As System.Windows.Forms.PictureBox
Public WithEvents img7 As System.Windows.Forms.PictureBox
   Public WithEvents img48 As PictureBox
   Public WithEvents img43 As PictureBox
Public WithEvents img49 As System.Windows.Forms.PictureBox
Public WithEvents img44 As System.Windows.Forms.PictureBox
Public WithEvents img45 As System.Windows.Forms.PictureBox
Public WithEvents img46 As System.Windows.Forms.PictureBox
Public WithEvents img47 As System.Windows.Forms.PictureBox
''' <summary>
''' The fields with a _left suffix form a separate group from the plain imgN fields. A number shared
''' between the two groups still refers to two distinct controls, for example img7 and img7_left.
''' </summary>
Public WithEvents img1_left As System.Windows.Forms.PictureBox
Public WithEvents img2_left As System.Windows.Forms.PictureBox
Public WithEvents img3_left As System.Windows.Forms.PictureBox
Public WithEvents img4_left As System.Windows.Forms.PictureBox
Public WithEvents img5_left As System.Windows.Forms.PictureBox
Public WithEvents img6_left As System.Windows.Forms.PictureBox
Public WithEvents img7_left As System.Windows.Forms.PictureBox
   Public WithEvents img15_left As PictureBox
   Public WithEvents img11_left As PictureBox
Public WithEvents img8_left As System.Windows.Forms.PictureBox
Public WithEvents img9_left As System.Windows.Forms.PictureBox
Public WithEvents img23_left As System.Windows.Forms.PictureBox
Public WithEvents img10_left As System.Windows.Forms.PictureBox
Public WithEvents img24_left As System.Windows.Forms.PictureBox
   Public WithEvents img19_left As PictureBox
   Public WithEvents img25_left As PictureBox
   Public WithEvents img13_left As PictureBox
Public WithEvents img22_left As System.Windows.Forms.PictureBox
Public WithEvents img16_left As System.Windows.Forms.PictureBox
Public WithEvents img21_left As System.Windows.Forms.PictureBox
Public WithEvents img20_left As System.Windows.Forms.PictureBox
Public WithEvents img12_left As System.Windows.Forms.PictureBox
Public WithEvents img17_left As System.Windows.Forms.PictureBox
Public WithEvents img18_left As System.Windows.Forms.PictureBox
Public WithEvents img14_left As System.Windows.Forms.PictureBox
   ''' <summary>
   ''' The _bottom group follows the same pattern. It reuses numbers from the plain group, such as
   ''' img27 and img27_bottom.
   ''' </summary>
   Public WithEvents img27_bottom As PictureBox
   Public WithEvents img28_bottom As PictureBox
Public WithEvents img49_right As System.Windows.Forms.PictureBox
''' <summary>
''' This is the only RadioButton field here. Its number matches img49 and img49_right, but the shown
''' code ties them together only by name.
''' </summary>
Public WithEvents opt49 As System.Windows.Forms.RadioButton
   Public WithEvents img29_bottom As PictureBox
   Public WithEvents img30_bottom As PictureBox
   Public WithEvents img37_bottom As PictureBox
   Public WithEvents img32_bottom As PictureBox
Public WithEvents img31_bottom As System.Windows.Forms.PictureBox
   Public WithEvents img33_bottom As PictureBox
   Public WithEvents img34_bottom As PictureBox
   Public WithEvents img38_bottom As PictureBox
   Public WithEvents img39_bottom As PictureBox
   Public WithEvents img35_bottom As PictureBox
Public WithEvents img40_bottom As System.Windows.Forms.PictureBox
   Public WithEvents img36_bottom As PictureBox
Public WithEvents img42_bottom As System.Windows.Forms.PictureBox
   Public WithEvents img47_bottom As PictureBox
Public WithEvents img43_bottom As System.Windows.Forms.PictureBox
Public WithEvents img44_bottom As System.Windows.Forms.PictureBox
   Public WithEvents img45_bottom As PictureBox
   Public WithEvents img46_bottom As PictureBox
#Region "Windows Form Designer generated code "
''' <summary>
''' The base Form must be constructed before InitializeComponent runs, because that call sets
''' properties and adds controls on this instance.
''' </summary>
Public Sub New()
	MyBase.New()
	'This call is required by the Windows Form Designer.
	InitializeComponent()
End Sub
'Form overrides dispose to clean up the component list.
Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
	' Disposing is True when called through Dispose() and False from the finalizer. Only the True
	' path touches the component container, because other managed objects may already be finalized
	' on the False path.
	If Disposing Then
		' The container can be Nothing, so it is tested before use to avoid a
		' NullReferenceException.
		If Not components Is Nothing Then
               components.Dispose()
		End If
	End If
	' The base call runs on both paths so the Form always releases its own resources.
	MyBase.Dispose(Disposing)
End Sub
#End Region 
End Class
