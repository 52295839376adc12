' A partial Windows Forms class that declares this form's picture-box and exit-button controls,
' public arrays and counters other classes can assign, private two-dimensional probability tables,
' a frmMain reference and a set of fixed constants.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these picture boxes' events through Handles clauses; the
    ''' numbering is not contiguous (there is no 1 or 10 through 18), so code that builds a control
    ''' name from a number must skip those gaps.
    ''' </summary>
    Friend WithEvents imgAnalysis34 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis36 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis32 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis31 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis33 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis30 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis28 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis29 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis26 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis25 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis27 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis23 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis22 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis24 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis21 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis19 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis20 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis8 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis7 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis9 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis6 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis2 As System.Windows.Forms.PictureBox
    Friend WithEvents grpExit As System.Windows.Forms.GroupBox
    Friend WithEvents cmdExit As System.Windows.Forms.Button

    ''' <summary>
    ''' Public with no bounds declared, so it stays Nothing until another class or this form
    ''' allocates it; callers should check for Nothing before indexing.
    ''' </summary>
    Public ResultPassArray(,) As Short
    Public numberDraw As Short
    ''' <summary>
    ''' Both probability tables are private, unsized two-dimensional Double arrays and must be
    ''' allocated with ReDim or New before any element is written.
    ''' </summary>
    Private probabilityArray(,) As Double
    Private probabilitySpecialArray(,) As Double
    Public BallsArray() As Boolean
    Private Frm1 As frmMain

    ''' <summary>
    ''' These Const values are substituted at compile time, so changing one requires a rebuild; FULL
    ''' is a Byte and cannot exceed 255.
    ''' </summary>
    Const FULL As Byte = 49
    Const RECENTYEAR As Short = 2009
    Const MAXGREEN As Short = 16
    Const MAXBLUE As Short = 16
    Const MAXRED As Short = 17
    Const SEPARATESTARTYEAR As Short = 2008
End Class
