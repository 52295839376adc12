' Declares the fields half of a Windows Forms window: its controls, constants, working arrays, a
' background worker, the constructor and disposal. The sysfloat alias above resolves to Single
' when the DoubleType compilation constant is 0 or undefined, and to Double otherwise, so code
' written against sysfloat changes precision with that build setting. Every control field starts
' as Nothing, and the constructor calls InitializeComponent before anything else, so form code
' should not touch the controls before construction finishes. Group boxes grp0 to grp7 share one
' layout that repeats row by row.
Option Explicit On
#If DoubleType = 0 Then
Imports sysfloat = System.Single
#Else
Imports sysfloat = System.Double
#End If
Imports System.ComponentModel
Partial Public Class frmRepeat
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Two parallel sets of seven picture boxes, S1 to S7 and R1 to R7, each with its own extra
    ''' label. They are Public, so any other code can reach them directly, while the Friend controls
    ''' below are visible only inside this assembly.
    ''' </summary>
    Public WithEvents lblSExtra As System.Windows.Forms.Label
    Public WithEvents lblRExtra As System.Windows.Forms.Label
    Public WithEvents imgS1 As System.Windows.Forms.PictureBox
    Public WithEvents imgS2 As System.Windows.Forms.PictureBox
    Public WithEvents imgS3 As System.Windows.Forms.PictureBox
    Public WithEvents imgS4 As System.Windows.Forms.PictureBox
    Public WithEvents imgS5 As System.Windows.Forms.PictureBox
    Public WithEvents imgS6 As System.Windows.Forms.PictureBox
    Public WithEvents imgS7 As System.Windows.Forms.PictureBox
    Public WithEvents imgR4 As System.Windows.Forms.PictureBox
    Public WithEvents imgR5 As System.Windows.Forms.PictureBox
    Public WithEvents imgR2 As System.Windows.Forms.PictureBox
    Public WithEvents imgR3 As System.Windows.Forms.PictureBox
    Public WithEvents imgR1 As System.Windows.Forms.PictureBox
    Public WithEvents imgR7 As System.Windows.Forms.PictureBox
    Public WithEvents imgR6 As System.Windows.Forms.PictureBox
    Friend WithEvents grpA As System.Windows.Forms.GroupBox
    Friend WithEvents grpB As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The overall progress bar and label. Like every control here, they may only be changed on the
    ''' UI thread, so background work must report progress rather than set them itself.
    ''' </summary>
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents cmdPause As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents chkShowBallEffect As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Inside this panel, each row grpN holds lblNSame, lblNSamePercent, pbrN and six inner group
    ''' boxes with suffixes 36, 40, 42, 45, 47 and 49, each wrapping one label. A layout change to
    ''' one row has to be repeated in the other seven.
    ''' </summary>
    Friend WithEvents grpStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents grp7 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7Same As System.Windows.Forms.Label
    Friend WithEvents grp7_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_49 As System.Windows.Forms.Label
    Friend WithEvents grp7_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_47 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each row's own progress bar, separate from the overall ProgressBar above.
    ''' </summary>
    Friend WithEvents pbr7 As System.Windows.Forms.ProgressBar
    Friend WithEvents grp7_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_45 As System.Windows.Forms.Label
    Friend WithEvents lbl7SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp7_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_42 As System.Windows.Forms.Label
    Friend WithEvents grp7_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_36 As System.Windows.Forms.Label
    Friend WithEvents grp7_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_40 As System.Windows.Forms.Label
    Friend WithEvents grp6 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6Same As System.Windows.Forms.Label
    Friend WithEvents grp6_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_49 As System.Windows.Forms.Label
    Friend WithEvents grp6_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_47 As System.Windows.Forms.Label
    Friend WithEvents pbr6 As System.Windows.Forms.ProgressBar
    Friend WithEvents grp6_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_45 As System.Windows.Forms.Label
    Friend WithEvents lbl6SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp6_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_42 As System.Windows.Forms.Label
    Friend WithEvents grp6_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_36 As System.Windows.Forms.Label
    Friend WithEvents grp6_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_40 As System.Windows.Forms.Label
    Friend WithEvents grp5 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5Same As System.Windows.Forms.Label
    Friend WithEvents grp5_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_49 As System.Windows.Forms.Label
    Friend WithEvents grp5_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_47 As System.Windows.Forms.Label
    Friend WithEvents pbr5 As System.Windows.Forms.ProgressBar
    Friend WithEvents grp5_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_45 As System.Windows.Forms.Label
    Friend WithEvents lbl5SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp5_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_42 As System.Windows.Forms.Label
    Friend WithEvents grp5_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_36 As System.Windows.Forms.Label
    Friend WithEvents grp5_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_40 As System.Windows.Forms.Label
    Friend WithEvents grp4 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4Same As System.Windows.Forms.Label
    Friend WithEvents grp4_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_49 As System.Windows.Forms.Label
    Friend WithEvents grp4_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_47 As System.Windows.Forms.Label
    Friend WithEvents pbr4 As System.Windows.Forms.ProgressBar
    Friend WithEvents grp4_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_45 As System.Windows.Forms.Label
    Friend WithEvents lbl4SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp4_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_42 As System.Windows.Forms.Label
    Friend WithEvents grp4_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_36 As System.Windows.Forms.Label
    Friend WithEvents grp4_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_40 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grp3_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_49 As System.Windows.Forms.Label
    Friend WithEvents grp3_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_47 As System.Windows.Forms.Label
    Friend WithEvents grp3_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_45 As System.Windows.Forms.Label
    Friend WithEvents grp3_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_42 As System.Windows.Forms.Label
    Friend WithEvents grp3_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_36 As System.Windows.Forms.Label
    Friend WithEvents grp3_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_40 As System.Windows.Forms.Label
    Friend WithEvents grp3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3Same As System.Windows.Forms.Label
    Friend WithEvents pbr3 As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl3SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp2_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_49 As System.Windows.Forms.Label
    Friend WithEvents grp2_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_47 As System.Windows.Forms.Label
    Friend WithEvents grp2_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_45 As System.Windows.Forms.Label
    Friend WithEvents grp2_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_42 As System.Windows.Forms.Label
    Friend WithEvents grp2_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_36 As System.Windows.Forms.Label
    Friend WithEvents grp2_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_40 As System.Windows.Forms.Label
    Friend WithEvents grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2Same As System.Windows.Forms.Label
    Friend WithEvents pbr2 As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl2SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp1_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl1_49 As System.Windows.Forms.Label
    Friend WithEvents grp1_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl1_47 As System.Windows.Forms.Label
    Friend WithEvents grp1_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl1_45 As System.Windows.Forms.Label
    Friend WithEvents grp1_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl1_42 As System.Windows.Forms.Label
    Friend WithEvents grp1_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl1_36 As System.Windows.Forms.Label
    Friend WithEvents grp1_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl1_40 As System.Windows.Forms.Label
    Friend WithEvents grp1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl1Same As System.Windows.Forms.Label
    Friend WithEvents pbr1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl1SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp0_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl0_49 As System.Windows.Forms.Label
    Friend WithEvents grp0 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl0Same As System.Windows.Forms.Label
    Friend WithEvents lbl0SamePercent As System.Windows.Forms.Label
    Friend WithEvents pbr0 As System.Windows.Forms.ProgressBar
    Friend WithEvents grp0_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl0_47 As System.Windows.Forms.Label
    Friend WithEvents grp0_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl0_36 As System.Windows.Forms.Label
    Friend WithEvents grp0_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl0_40 As System.Windows.Forms.Label
    Friend WithEvents grp0_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl0_42 As System.Windows.Forms.Label
    Friend WithEvents grp0_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl0_45 As System.Windows.Forms.Label
    Friend WithEvents grpExit As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Its DoWork handler runs on a thread-pool thread, while ProgressChanged and
    ''' RunWorkerCompleted are raised back on the thread that called RunWorkerAsync, and that is
    ''' where the statistic labels and bars may be updated. Calling RunWorkerAsync again while
    ''' IsBusy is True throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents bgwSuccessiveStatistic As System.ComponentModel.BackgroundWorker
    Friend WithEvents rtbStatistic As System.Windows.Forms.RichTextBox

    Const RECENTYEAR As Short = 2026
    Const FULL As Short = 49
    ''' <summary>
    ''' Declared without New, so both stay Nothing until something assigns them and must be checked
    ''' before use.
    ''' </summary>
    Dim Frm1 As frmMark6
    Dim Frm2 As frmFilter
    Dim cancelGeneration As Boolean
    ''' <summary>
    ''' A Date field defaults to DateTime.MinValue until assigned, so an elapsed time measured
    ''' against startTime before it is set comes out enormous.
    ''' </summary>
    Dim startTime As Date
    Dim lastCount As Double
    Dim lastCalculateSec As Short
    Dim time As Double
    Dim statusHi As Date

    ''' <summary>
    ''' Upper bounds in VB are inclusive, so this is 158 rows by 9 columns (indices 0 to 157 and 0
    ''' to 8), 1,422 Short cells. ResultPassArray below has exactly the same shape, so any row index
    ''' valid in one is valid in the other.
    ''' </summary>
    Dim sourceArray(157, 8) As Short 'short is -32 K to +32 K
    ''' <summary>
    ''' Nine by nine cells, indices 0 to 8 in each dimension, 81 values in all. Long is 64-bit, so
    ''' totals kept here run far past what a Short cell of sourceArray can hold.
    ''' </summary>
    Dim statisticArray(8, 8) As Long 'Integer is -2 Billion to +2 Billion
    Dim ResultPassArray(157, 8) As Short
    Dim numberDraw As Short
    Dim maxText As String
    ''' <summary>
    ''' Byte holds 0 to 255. Under VB's default overflow checking, incrementing past 255 raises
    ''' OverflowException instead of wrapping to 0.
    ''' </summary>
    Dim periodCount As Byte = 1 'run for Extra14

    ''' <summary>
    ''' Both are Nothing until some other code assigns them. Because they are plain fields rather
    ''' than properties, no check runs on assignment.
    ''' </summary>
    Public buttonToResume As Button
    Public compareType As String
    ''' <summary>
    ''' The New initializer runs during construction, after the base Form constructor and before
    ''' InitializeComponent. This object therefore exists before any control does and lasts as long
    ''' as the form instance.
    ''' </summary>
    Private wcSuccessiveStatistic As New classSuccessiveStatistic

    ''' <summary>
    ''' InitializeComponent must stay the first statement. Any code placed before it would see every
    ''' WithEvents control field as Nothing, and no Handles-bound event would be wired yet.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when reached through Dispose and False from the finalizer. The
        ' component container is released only in the first case, and the Nothing check covers a
        ' form whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call runs whether or not disposing is True. The base Form therefore releases its
        ' window handle and its own resources last, after the components above.
        MyBase.Dispose(disposing)
    End Sub

End Class
