' Sets up the form's designer properties, giving it a 292 by 266 client area and the name
' Combination1.
Option Strict Off
Option Explicit On


Partial Public Class Combination01
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    Private Sub InitializeComponent()
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 15)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Name = "Combination1"
    End Sub
#End Region 

#Region "Form から作成されたコード "

	''' <summary>
	''' Handles MyBase.Load wires this to the form's own Load event, so it runs each time the form
	''' loads.
	''' </summary>
	Private Sub Combination1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    End Sub
#End Region 
End Class
