' Declares the form's radio buttons, labels, tab page and buttons as public WithEvents fields, and
' holds no logic of its own. Any handler bound with a Handles clause depends on these exact names,
' and every field stays Nothing until code creates a control and assigns it. Option Strict Off and
' Option Explicit On apply only to this file, not to other parts of the partial class.
Option Strict Off
Option Explicit On
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Radio buttons exclude each other only when they share a parent container, so which of these
    ''' act as one group depends on where they are added, not on this declaration.
    ''' </summary>
    Public WithEvents optStyle1 As System.Windows.Forms.RadioButton
    Public WithEvents optStyle2 As System.Windows.Forms.RadioButton
    Public WithEvents optStyle4 As System.Windows.Forms.RadioButton
    Public WithEvents optStyle5 As System.Windows.Forms.RadioButton
    Public WithEvents optStyle6 As System.Windows.Forms.RadioButton
    Public WithEvents optStyle7 As System.Windows.Forms.RadioButton
    Public WithEvents optStyle8 As System.Windows.Forms.RadioButton
    Public WithEvents optStyle9 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' WithEvents lets a Handles clause catch this label's events. Because the field is Public,
    ''' outside code can reassign it, and assigning a new instance moves Handles-based handlers from
    ''' the old control to the new one.
    ''' </summary>
    Public WithEvents lblWin As System.Windows.Forms.Label
    Public WithEvents lbl1st As System.Windows.Forms.Label
    Public WithEvents lbl2nd As System.Windows.Forms.Label
    Public WithEvents lbl3rd As System.Windows.Forms.Label
    Public WithEvents lbl4th As System.Windows.Forms.Label
    Public WithEvents lbl5th As System.Windows.Forms.Label
    Public WithEvents lbl6th As System.Windows.Forms.Label
    Public WithEvents lbl7th As System.Windows.Forms.Label
	''' <summary>
	''' A tab page is a container, so controls placed on it are visible only while this page is the
	''' selected page of its tab control.
	''' </summary>
	Public WithEvents _tabMark6_TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The order of field declarations has no effect on layout or tab order, so cmd1989 being
    ''' declared after cmd1990 changes nothing on screen.
    ''' </summary>
    Public WithEvents cmd1990 As System.Windows.Forms.Button
    Public WithEvents cmd1989 As System.Windows.Forms.Button
    Public WithEvents cmd1991 As System.Windows.Forms.Button
    Public WithEvents cmd1992 As System.Windows.Forms.Button
    Public WithEvents cmd1993 As System.Windows.Forms.Button
    Public WithEvents cmd1994 As System.Windows.Forms.Button
    Public WithEvents cmd1995 As System.Windows.Forms.Button
    Public WithEvents cmd1996 As System.Windows.Forms.Button
    Public WithEvents cmd1997 As System.Windows.Forms.Button
    Public WithEvents cmd1998 As System.Windows.Forms.Button
    Public WithEvents cmd1999 As System.Windows.Forms.Button
    Public WithEvents cmd2000 As System.Windows.Forms.Button
    Public WithEvents cmd2001 As System.Windows.Forms.Button
    Public WithEvents cmd2002 As System.Windows.Forms.Button
    Public WithEvents cmd2003 As System.Windows.Forms.Button
    Public WithEvents cmd2004 As System.Windows.Forms.Button
    ''' <summary>
    ''' Renaming any of these labels breaks every Handles clause or reference that uses the old
    ''' name. Visual Basic binds those by name at compile time, so such a break shows up as a build
    ''' error rather than a silent change.
    ''' </summary>
    Public WithEvents lblTotal49 As System.Windows.Forms.Label
    Public WithEvents lblTotal48 As System.Windows.Forms.Label
    Public WithEvents lblTotal47 As System.Windows.Forms.Label
    Public WithEvents lblTotal46 As System.Windows.Forms.Label
    Public WithEvents lblTotal45 As System.Windows.Forms.Label
    Public WithEvents lblTotal44 As System.Windows.Forms.Label
    Public WithEvents lblTotal43 As System.Windows.Forms.Label
    Public WithEvents lblTotal42 As System.Windows.Forms.Label
    Public WithEvents lblTotal41 As System.Windows.Forms.Label
    Public WithEvents lblTotal40 As System.Windows.Forms.Label
    Public WithEvents lblTotal39 As System.Windows.Forms.Label
    Public WithEvents lblTotal38 As System.Windows.Forms.Label
    Public WithEvents lblTotal37 As System.Windows.Forms.Label
    Public WithEvents lblTotal36 As System.Windows.Forms.Label
    Public WithEvents lblTotal35 As System.Windows.Forms.Label
    Public WithEvents lblTotal34 As System.Windows.Forms.Label
    Public WithEvents lblTotal33 As System.Windows.Forms.Label
    Public WithEvents lblTotal32 As System.Windows.Forms.Label
    Public WithEvents lblTotal31 As System.Windows.Forms.Label
    Public WithEvents lblTotal30 As System.Windows.Forms.Label
    Public WithEvents lblTotal29 As System.Windows.Forms.Label
    Public WithEvents lblTotal28 As System.Windows.Forms.Label
    Public WithEvents lblTotal27 As System.Windows.Forms.Label
    Public WithEvents lblTotal26 As System.Windows.Forms.Label
    Public WithEvents lblTotal25 As System.Windows.Forms.Label
    Public WithEvents lblTotal24 As System.Windows.Forms.Label
    Public WithEvents lblTotal23 As System.Windows.Forms.Label
    Public WithEvents lblTotal22 As System.Windows.Forms.Label
    Public WithEvents lblTotal21 As System.Windows.Forms.Label
    Public WithEvents lblTotal20 As System.Windows.Forms.Label
    Public WithEvents lblTotal19 As System.Windows.Forms.Label
    Public WithEvents lblTotal18 As System.Windows.Forms.Label
    Public WithEvents lblTotal17 As System.Windows.Forms.Label
    Public WithEvents lblTotal16 As System.Windows.Forms.Label
    Public WithEvents lblTotal15 As System.Windows.Forms.Label
    Public WithEvents lblTotal14 As System.Windows.Forms.Label
    Public WithEvents lblTotal13 As System.Windows.Forms.Label
    Public WithEvents lblTotal12 As System.Windows.Forms.Label
    Public WithEvents lblTotal11 As System.Windows.Forms.Label
    Public WithEvents lblTotal10 As System.Windows.Forms.Label
    Public WithEvents lblTotal9 As System.Windows.Forms.Label
    Public WithEvents lblTotal8 As System.Windows.Forms.Label
    Public WithEvents lblTotal7 As System.Windows.Forms.Label
    Public WithEvents lblTotal6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other fields, this label is Nothing until it is assigned. Reading or setting its
    ''' Text before the form's controls are created raises a NullReferenceException.
    ''' </summary>
    Public WithEvents lblTotal5 As System.Windows.Forms.Label
End Class
