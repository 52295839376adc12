Partial Public Class Combination03
	Inherits System.Windows.Forms.Form
	
	Private Sub InitializeComponent()
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 15)
		Me.ClientSize = New System.Drawing.Size(292, 266)
		Me.Name = "Combination3"
	End Sub
	
End Class
