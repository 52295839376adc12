' Declares public PictureBox fields on the form with WithEvents, so any Handles clause naming one
' binds to whichever control that field currently holds, and follows it when the field is
' reassigned.
Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Only these two fields carry the _bottom suffix; every other field ends in _right.
    ''' </summary>
    Public WithEvents img49_bottom As System.Windows.Forms.PictureBox
    Public WithEvents img48_bottom As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Shares its number with img48_bottom yet is a separate field, so each holds its own control
    ''' and its own event bindings.
    ''' </summary>
    Public WithEvents img48_right As System.Windows.Forms.PictureBox
    Public WithEvents img26_right As System.Windows.Forms.PictureBox
    Public WithEvents img46_right As System.Windows.Forms.PictureBox
    Public WithEvents img45_right As System.Windows.Forms.PictureBox
    Public WithEvents img44_right As System.Windows.Forms.PictureBox
    Public WithEvents img43_right As System.Windows.Forms.PictureBox
    Public WithEvents img47_right As System.Windows.Forms.PictureBox
    Public WithEvents img31_right As System.Windows.Forms.PictureBox
    Public WithEvents img32_right As System.Windows.Forms.PictureBox
    Public WithEvents img41_right As System.Windows.Forms.PictureBox
    Public WithEvents img42_right As System.Windows.Forms.PictureBox
    Public WithEvents img37_right As System.Windows.Forms.PictureBox
    Public WithEvents img30_right As System.Windows.Forms.PictureBox
    Public WithEvents img28_right As System.Windows.Forms.PictureBox
    Public WithEvents img36_right As System.Windows.Forms.PictureBox
    Public WithEvents img27_right As System.Windows.Forms.PictureBox
    Public WithEvents img29_right As System.Windows.Forms.PictureBox
    Public WithEvents img40_right As System.Windows.Forms.PictureBox
    Public WithEvents img35_right As System.Windows.Forms.PictureBox
    Public WithEvents img39_right As System.Windows.Forms.PictureBox
    Public WithEvents img34_right As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each field is Nothing until a control is assigned to it, so code that reads it earlier gets
    ''' a null reference.
    ''' </summary>
    Public WithEvents img33_right As System.Windows.Forms.PictureBox
#End Region


End Class
