' Declares a text box, six buttons and seven radio buttons as public WithEvents fields of the
' form, while Option Strict Off allows late binding and implicit narrowing conversions here.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.IO.Ports
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Being WithEvents, each field lets methods with Handles clauses on it receive its events, and
    ''' assigning a different control to the field moves those handlers onto it.
    ''' </summary>
    Public WithEvents txtCheckPage As System.Windows.Forms.TextBox
    Public WithEvents btnLastDraw As System.Windows.Forms.Button
    Public WithEvents optInSequence As System.Windows.Forms.RadioButton
    Public WithEvents optRandom As System.Windows.Forms.RadioButton
    Public WithEvents optCompGenSmart As System.Windows.Forms.RadioButton
    Public WithEvents optCompGenNoLast As System.Windows.Forms.RadioButton
    Public WithEvents optCompGenNoRepeat As System.Windows.Forms.RadioButton
    Public WithEvents optOneYear As System.Windows.Forms.RadioButton
    Public WithEvents optLastSomething As System.Windows.Forms.RadioButton
    Public WithEvents cmd2009 As System.Windows.Forms.Button
    Public WithEvents cmd2010 As System.Windows.Forms.Button
    Public WithEvents cmd2011 As System.Windows.Forms.Button
    Public WithEvents cmd2014 As System.Windows.Forms.Button
    Public WithEvents cmd2013 As System.Windows.Forms.Button
End Class
