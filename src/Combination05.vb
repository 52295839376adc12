' Forwards calls to FillCover for a stored frmMark6 form, with one public method per
' fourth-argument value from 7 through 13, while the other arguments stay 49, 5, 6 and 51.
' Instance must run first to store the form in Frm1.
Option Strict Off
Option Explicit On
Partial Public Class Combination05
	Inherits System.Windows.Forms.Form
#Region "Windows 窗體設計工具產生的程式碼 "
	
	Public Sub New()
		MyBase.New()

		'此為 Windows 窗體設計工具所需的呼叫。
		InitializeComponent()
	End Sub
	'Form 覆寫 Dispose 以清除元件清單。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' Components are released only on an explicit Dispose, not during finalization.
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	'為 Windows 窗體設計工具的必要項
	Private components As System.ComponentModel.IContainer
	
	'注意: 下列的程序為 Windows 窗體設計工具所需的
	'可以使用 Windows 窗體設計工具進行修改。
	'請不要使用程式碼編輯器進行修改。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 15)
		Me.ClientSize = New System.Drawing.Size(292, 266)
		Me.Name = "Combination5"
		Me.Text = "Combination5"
	End Sub
	#End Region 
	''' <summary>
	''' Nothing until Instance runs, so an earlier showText call passes Nothing to FillCover.
	''' </summary>
	Private Frm1 As frmMark6
Public Sub Instance(ByVal frm As frmMark6)
	Frm1 = frm
End Sub

    ''' <summary>
    ''' Only the fourth argument varies between these methods.
    ''' </summary>
    Public Sub showText49_3_7(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 7, 51)
    End Sub

    Public Sub showText49_3_8(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 8, 51)
    End Sub

    Public Sub showText49_3_9(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 9, 51)
    End Sub

    Public Sub showText49_3_10(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 10, 51)
    End Sub

    Public Sub showText49_3_11(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 11, 51)
    End Sub

    Public Sub showText49_3_12(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 12, 51)
    End Sub

    Public Sub showText49_3_13(ByVal tickets As Integer)
        FillCover(Frm1, 49, 5, 6, 13, 51)
    End Sub
End Class
