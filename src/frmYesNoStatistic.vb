' Declares the state and controls of a Windows Forms window that runs statistics work. It holds
' buttons, labels, group boxes, seven picture boxes, two progress bars and six BackgroundWorker
' components, each paired by name suffix with a worker object created as a field. The constructor
' builds the controls through InitializeComponent, and Dispose releases the designer component
' container when the form is disposed. Shared state lives in instance fields: a two-dimensional
' Short array with a matching String array, timing values, and public fields that code outside the
' form can read or write.
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Partial Public Class frmYesNoStatistic
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a true disposing releases the container, because on the finalizer path (disposing
        ' False) other managed objects may already be gone; the Nothing check covers a form whose
        ' designer code created no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base Form still performs its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 設計工具需要這個
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields stay Nothing until InitializeComponent assigns them; Handles clauses on
    ''' these fields attach to whatever instance is assigned, so replacing one moves its handlers to
    ''' the new control.
    ''' </summary>
    Friend WithEvents cmdPause As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents grpSource As System.Windows.Forms.GroupBox
    Public WithEvents lblSExtra As System.Windows.Forms.Label
    Public WithEvents imgS1 As System.Windows.Forms.PictureBox
    Public WithEvents imgS2 As System.Windows.Forms.PictureBox
    Public WithEvents imgS3 As System.Windows.Forms.PictureBox
    Public WithEvents imgS4 As System.Windows.Forms.PictureBox
    Public WithEvents imgS5 As System.Windows.Forms.PictureBox
    Public WithEvents imgS6 As System.Windows.Forms.PictureBox
    Public WithEvents imgS7 As System.Windows.Forms.PictureBox
    Friend WithEvents grpA As System.Windows.Forms.GroupBox
    Friend WithEvents grpB As System.Windows.Forms.GroupBox
    Public WithEvents lblPercentA As System.Windows.Forms.Label
    Public WithEvents lblPercentB As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents pbrA As System.Windows.Forms.ProgressBar
    Friend WithEvents lblASpecial As System.Windows.Forms.Label
    Friend WithEvents grpA36 As System.Windows.Forms.GroupBox
    Friend WithEvents lblA36 As System.Windows.Forms.Label
    Friend WithEvents grpA40 As System.Windows.Forms.GroupBox
    Friend WithEvents lblA40 As System.Windows.Forms.Label
    Friend WithEvents grpA42 As System.Windows.Forms.GroupBox
    Friend WithEvents lblA42 As System.Windows.Forms.Label
    Friend WithEvents grpA45 As System.Windows.Forms.GroupBox
    Friend WithEvents lblA45 As System.Windows.Forms.Label
    Friend WithEvents grpA47 As System.Windows.Forms.GroupBox
    Friend WithEvents lblA47 As System.Windows.Forms.Label
    Friend WithEvents grpA49 As System.Windows.Forms.GroupBox
    Friend WithEvents lblA49 As System.Windows.Forms.Label
    Friend WithEvents grpB49 As System.Windows.Forms.GroupBox
    Friend WithEvents lblB49 As System.Windows.Forms.Label
    Friend WithEvents grpB47 As System.Windows.Forms.GroupBox
    Friend WithEvents lblB47 As System.Windows.Forms.Label
    Friend WithEvents grpB45 As System.Windows.Forms.GroupBox
    Friend WithEvents lblB45 As System.Windows.Forms.Label
    Friend WithEvents grpB42 As System.Windows.Forms.GroupBox
    Friend WithEvents lblB42 As System.Windows.Forms.Label
    Friend WithEvents grpB40 As System.Windows.Forms.GroupBox
    Friend WithEvents lblB40 As System.Windows.Forms.Label
    Friend WithEvents grpB36 As System.Windows.Forms.GroupBox
    Friend WithEvents lblB36 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each BackgroundWorker here has a matching object field with the same suffix further down,
    ''' for example wcNextDrawDateStatistic for bgwNextDrawDateStatistic.
    ''' </summary>
    Friend WithEvents bgwNextDrawDateStatistic As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents bgwLargeSmallStatistic As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwSumEvenOddStatistic As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwSeparateMostStatistic As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwRepeatStatistic As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwFirstChanceStatistic As System.ComponentModel.BackgroundWorker
    Friend WithEvents grpExit As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents pbrB As System.Windows.Forms.ProgressBar

    Const RECENTYEAR As Short = 2026
    Const FULL As Short = 49

    ''' <summary>
    ''' Declared without New, so both stay Nothing until code assigns a form instance.
    ''' </summary>
    Dim Frm1 As frmMark6
    Dim Frm2 As frmFilter
    Dim startTime As Date
    Dim lastCount As Double
    Dim lastCalculateSec As Short
    Dim time As Double
    Dim statusHi As Date

    ''' <summary>
    ''' VB array bounds are upper limits, so this holds 158 rows of 9 Short values, indices 0 to 157
    ''' and 0 to 8; the date array below has the same 158 rows, indices 0 to 157.
    ''' </summary>
    Dim ResultPassArray(157, 8) As Short
    Public ResultPassDateArray(157) As String
    Dim numberDraw As Short
    ''' <summary>
    ''' Public so code outside the form can assign these; they start as Nothing, or default member
    ''' values for the structure.
    ''' </summary>
    Public buttonToResume As Button
    Public compareType As String
    Public filterCurrent As frmMark6.filter_Structure

    ''' <summary>
    ''' Field initializers run before the constructor body, so these six objects already exist when
    ''' InitializeComponent runs.
    ''' </summary>
    Dim wcNextDrawDateStatistic As New classNextDrawDateStatistic
    Dim wcLargeSmallStatistic As New classLargeSmallStatistic
    Dim wcSumEvenOddStatistic As New classSumEvenOddStatistic
    Dim wcSeparateMostStatistic As New classSeparateMostStatistic
    Dim wcRepeatStatistic As New classRepeatStatistic
    Dim wcFirstChanceStatistic As New classFirstChanceStatistic

    ''' <summary>
    ''' InitializeComponent must come first: every control field above is Nothing until it runs, so
    ''' any code touching them belongs after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
