' Partial form that sets a 292 by 266 client area and names itself Combination2.
Partial Public Class Combination02
    Inherits System.Windows.Forms.Form

#Region " Windows オートジェネレート コード "

    Private Sub InitializeComponent()
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 15)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Name = "Combination2"
    End Sub

    ''' <summary>
    ''' Load handler with an empty body, so loading adds no setup.
    ''' </summary>
    Private Sub Combination2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

#End Region

End Class
