Option Strict Off
Option Explicit On
''' <summary>
''' 自選20期走勢圖: the 20 draws up to a chosen year and draw, one row each, with a column for
''' every number from 1 to 49. The main form opens it from btnLast20Draws and passes itself in
''' with Instance; the draws come from its loadpass.
''' </summary>
Public Class frmLast20Draws
    Inherits System.Windows.Forms.Form

    Const DRAWS As Short = 20
    Dim Frm1 As frmMark6
    Friend WithEvents nudYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDraw As System.Windows.Forms.NumericUpDown
    Friend WithEvents picChart As System.Windows.Forms.PictureBox
    Dim lblYear As System.Windows.Forms.Label
    Dim lblDraw As System.Windows.Forms.Label
    ' Row 1 is the oldest of the 20 draws, row 20 the chosen one. Columns 1 to 6 hold the
    ' numbers, 7 the special number; a row left at 0 means fewer than 20 draws were found.
    Public drawArray(DRAWS, 7) As Short
    Public drawTitle(DRAWS) As String
    Dim passArray(157, 8) As Short
    Dim passCount As Short

    Public Sub Instance(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    Public Sub New()
        MyBase.New()
        Me.Text = "自選20期走勢圖"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.ClientSize = New System.Drawing.Size(90 + 49 * 16 + 10, 40 + (DRAWS + 1) * 18 + 10)
        lblYear = New System.Windows.Forms.Label
        lblYear.Text = "年份"
        lblYear.AutoSize = True
        lblYear.Location = New System.Drawing.Point(8, 12)
        nudYear = New System.Windows.Forms.NumericUpDown
        nudYear.Minimum = 1976
        nudYear.Maximum = 2040
        nudYear.Value = 1976
        nudYear.Location = New System.Drawing.Point(48, 8)
        nudYear.Size = New System.Drawing.Size(60, 20)
        lblDraw = New System.Windows.Forms.Label
        lblDraw.Text = "期數"
        lblDraw.AutoSize = True
        lblDraw.Location = New System.Drawing.Point(120, 12)
        nudDraw = New System.Windows.Forms.NumericUpDown
        nudDraw.Minimum = 1
        nudDraw.Maximum = 156
        nudDraw.Location = New System.Drawing.Point(176, 8)
        nudDraw.Size = New System.Drawing.Size(50, 20)
        picChart = New System.Windows.Forms.PictureBox
        picChart.BackColor = System.Drawing.Color.White
        picChart.Location = New System.Drawing.Point(0, 40)
        picChart.Size = New System.Drawing.Size(Me.ClientSize.Width, Me.ClientSize.Height - 40)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {lblYear, nudYear, lblDraw, nudDraw, picChart})
    End Sub

    ''' <summary>
    ''' Starts at the latest year that holds draws, at its last draw.
    ''' </summary>
    Private Sub frmLast20Draws_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim y As Short = Date.Today.Year
        If y > nudYear.Maximum Then y = nudYear.Maximum
        nudYear.Maximum = y
        Frm1.loadpass(y, passArray, passCount, "SORT")
        Do While passCount = 0 And y > 1976
            y -= 1
            Frm1.loadpass(y, passArray, passCount, "SORT")
        Loop
        nudYear.Value = y
        loadLast20()
    End Sub

    Private Sub frmLast20Draws_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Frm1.btnLast20Draws.Enabled = True
    End Sub

    ''' <summary>
    ''' A new year moves the chosen draw to that year's last draw.
    ''' </summary>
    Private Sub nudYear_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudYear.ValueChanged
        If Frm1 Is Nothing Then Exit Sub
        Frm1.loadpass(nudYear.Value, passArray, passCount, "SORT")
        If passCount > 0 Then
            If nudDraw.Value = passCount Then loadLast20() Else nudDraw.Value = passCount
        Else
            loadLast20()
        End If
    End Sub

    Private Sub nudDraw_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles nudDraw.ValueChanged
        If Frm1 Is Nothing Then Exit Sub
        loadLast20()
    End Sub

    ''' <summary>
    ''' Walks back from the chosen draw, into earlier years when a year runs out, until 20 draws
    ''' are held or 1976 is passed.
    ''' </summary>
    Public Sub loadLast20()
        Dim i, j, y, d As Short
        Array.Clear(drawArray, 0, drawArray.Length)
        Array.Clear(drawTitle, 0, drawTitle.Length)
        y = nudYear.Value
        Frm1.loadpass(y, passArray, passCount, "SORT")
        d = nudDraw.Value
        If d > passCount Then d = passCount
        i = DRAWS
        Do While i > 0
            If d < 1 Then
                y -= 1
                If y < 1976 Then Exit Do
                Frm1.loadpass(y, passArray, passCount, "SORT")
                d = passCount
            Else
                drawTitle(i) = y & "/" & Format(d, "000")
                For j = 1 To 7
                    drawArray(i, j) = passArray(d, j)
                Next
                d -= 1
                i -= 1
            End If
        Loop
        picChart.Invalidate()
    End Sub

    ''' <summary>
    ''' One row a draw and one column a number: the six numbers are filled blue, the special
    ''' number red.
    ''' </summary>
    Private Sub picChart_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picChart.Paint
        Dim g As Graphics = e.Graphics
        Dim f As New Font("Arial", 7)
        Dim i, j, n As Short
        Dim x, yPos As Integer
        For n = 1 To 49
            g.DrawString(Format(n, "00"), f, Brushes.Black, 90 + (n - 1) * 16, 2)
        Next
        For i = 1 To DRAWS
            yPos = i * 18
            g.DrawString(drawTitle(i), f, Brushes.Black, 4, yPos + 2)
            For n = 1 To 49
                g.DrawRectangle(Pens.LightGray, 90 + (n - 1) * 16, yPos, 16, 18)
            Next
            For j = 1 To 7
                n = drawArray(i, j)
                If n >= 1 And n <= 49 Then
                    x = 90 + (n - 1) * 16
                    g.FillEllipse(IIf(j = 7, Brushes.Red, Brushes.RoyalBlue), x + 1, yPos + 2, 14, 14)
                    g.DrawString(Format(n, "00"), f, Brushes.White, x + 1, yPos + 4)
                End If
            Next
        Next
        f.Dispose()
    End Sub
End Class
