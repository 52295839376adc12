' Declares buttons, a text box, radio buttons, image lists, picture boxes, check boxes and tab
' pages as fields of the frmMark6 form; each is WithEvents, so handler methods can attach to its
' events through Handles clauses. Option Strict Off here lets this file use implicit narrowing
' conversions and late binding.
Option Strict Off
Option Explicit On
Partial Public Class frmMark6
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' The cmdPass fields are not in year order, since cmdPass1983 comes last; the order of field
	''' declarations has no effect on how they are reached by name or wired to handlers.
	''' </summary>
	Public WithEvents cmdPass1982 As System.Windows.Forms.Button
	Public WithEvents cmdPass1984 As System.Windows.Forms.Button
	Public WithEvents cmdPass1985 As System.Windows.Forms.Button
	Public WithEvents cmdPass1986 As System.Windows.Forms.Button
	Public WithEvents cmdPass1987 As System.Windows.Forms.Button
	Public WithEvents cmdPass1988 As System.Windows.Forms.Button
	Public WithEvents cmdPass1983 As System.Windows.Forms.Button
	Public WithEvents txtPrizeDiv As System.Windows.Forms.TextBox
	Public WithEvents optAll As System.Windows.Forms.RadioButton
	Public WithEvents opt49 As System.Windows.Forms.RadioButton
	Public WithEvents opt47 As System.Windows.Forms.RadioButton
	Public WithEvents opt45 As System.Windows.Forms.RadioButton
	Public WithEvents opt42 As System.Windows.Forms.RadioButton
	Public WithEvents opt40 As System.Windows.Forms.RadioButton
	Public WithEvents opt36 As System.Windows.Forms.RadioButton
	Public WithEvents optAllYear As System.Windows.Forms.RadioButton
	Public WithEvents ImageStyle1Off As System.Windows.Forms.ImageList
	Public WithEvents ImageStyle1On As System.Windows.Forms.ImageList
	Public WithEvents imgCompRed As System.Windows.Forms.PictureBox
	Public WithEvents imgCompBlue As System.Windows.Forms.PictureBox
	Public WithEvents imgCompGreen As System.Windows.Forms.PictureBox
	Public WithEvents chkBall41 As System.Windows.Forms.CheckBox
	Public WithEvents imgBalls As System.Windows.Forms.PictureBox
	''' <summary>
	''' An identifier may start with an underscore, so these tab page names are ordinary field
	''' names.
	''' </summary>
	Public WithEvents _tabMark6_TabPage7 As System.Windows.Forms.TabPage
	Public WithEvents _tabMark6_TabPage8 As System.Windows.Forms.TabPage
	Public WithEvents cmdCompGen As System.Windows.Forms.Button
	Public WithEvents chkBall24 As System.Windows.Forms.CheckBox
	Public WithEvents chkBall10 As System.Windows.Forms.CheckBox
	Public WithEvents cmdManyCheck As System.Windows.Forms.Button
	Public WithEvents cmdCheck As System.Windows.Forms.Button
End Class
