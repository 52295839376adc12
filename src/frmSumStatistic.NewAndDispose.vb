' Builds the form through InitializeComponent, releases its component container when disposed, and
' declares two Short arrays with the labels and picture boxes it shows.
Partial Public Class frmSumStatistic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Visual Basic bounds are inclusive upper bounds from zero, so this holds 158 rows by 9
    ''' columns.
    ''' </summary>
    Dim ResultPassArray(157, 8) As Short
    ''' <summary>
    ''' Holds 281 elements, indices 0 through 280.
    ''' </summary>
    Dim sumArray(280) As Short

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose, when disposing is True.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs in both cases so the base form always frees its own resources.
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' WithEvents lets methods declared with Handles receive events from these controls.
    ''' </summary>
    Public WithEvents lblSExtra As System.Windows.Forms.Label
    Public WithEvents imgS1 As System.Windows.Forms.PictureBox
    Public WithEvents imgS2 As System.Windows.Forms.PictureBox
    Public WithEvents imgS3 As System.Windows.Forms.PictureBox
    Public WithEvents imgS4 As System.Windows.Forms.PictureBox
    Public WithEvents imgS5 As System.Windows.Forms.PictureBox
    Public WithEvents imgS6 As System.Windows.Forms.PictureBox
    Public WithEvents imgS7 As System.Windows.Forms.PictureBox
    Public WithEvents lblPercent21_30 As System.Windows.Forms.Label
    Public WithEvents lblPercent31_40 As System.Windows.Forms.Label
    Public WithEvents lblPercent41_50 As System.Windows.Forms.Label
    Public WithEvents lblPercent51_60 As System.Windows.Forms.Label
    Public WithEvents lblPercent61_70 As System.Windows.Forms.Label
    Public WithEvents lblPercent71_80 As System.Windows.Forms.Label

End Class
