' Declares the frmMark6 form's group boxes, one radio button and its buttons as public fields.
' Because each is declared WithEvents, any Handles clause in the class follows whichever control
' the field currently holds. Option Strict Off allows late binding and implicit narrowing
' conversions in this part.
Option Strict Off
Option Explicit On 
Imports System.Timers
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Being public, these fields can be replaced from outside the form, which moves their
    ''' WithEvents handlers to the new control.
    ''' </summary>
    Public WithEvents grpBalls As System.Windows.Forms.GroupBox
    Public WithEvents grpStyle As System.Windows.Forms.GroupBox
    Public WithEvents grpWin As System.Windows.Forms.GroupBox
    Public WithEvents grpTotal As System.Windows.Forms.GroupBox
    Public WithEvents grpReadme As System.Windows.Forms.GroupBox
    Public WithEvents optFull As System.Windows.Forms.RadioButton
    Public WithEvents cmdFull As System.Windows.Forms.Button
    Public WithEvents cmdPass2005 As System.Windows.Forms.Button
    Public WithEvents cmd2005 As System.Windows.Forms.Button
    ''' <summary>
    ''' Year buttons run without gaps from cmd1976 to cmd1988, with cmd2005 declared apart.
    ''' </summary>
    Public WithEvents cmd1976 As System.Windows.Forms.Button
    Public WithEvents cmd1977 As System.Windows.Forms.Button
    Public WithEvents cmd1978 As System.Windows.Forms.Button
    Public WithEvents cmd1979 As System.Windows.Forms.Button
    Public WithEvents cmd1980 As System.Windows.Forms.Button
    Public WithEvents cmd1981 As System.Windows.Forms.Button
    Public WithEvents cmd1982 As System.Windows.Forms.Button
    Public WithEvents cmd1983 As System.Windows.Forms.Button
    Public WithEvents cmd1984 As System.Windows.Forms.Button
    Public WithEvents cmd1985 As System.Windows.Forms.Button
    Public WithEvents cmd1986 As System.Windows.Forms.Button
    Public WithEvents cmd1987 As System.Windows.Forms.Button
    Public WithEvents cmd1988 As System.Windows.Forms.Button
    ''' <summary>
    ''' The cmdPass names reuse year suffixes, but nothing declared here links them to the cmd
    ''' buttons.
    ''' </summary>
    Public WithEvents cmdPass1976 As System.Windows.Forms.Button
    Public WithEvents cmdPass1977 As System.Windows.Forms.Button
    Public WithEvents cmdPass1978 As System.Windows.Forms.Button
    Public WithEvents cmdPass1979 As System.Windows.Forms.Button
    Public WithEvents cmdPass1980 As System.Windows.Forms.Button
    Public WithEvents cmdPass1981 As System.Windows.Forms.Button
End Class
