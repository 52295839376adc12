' Declares the form's picture boxes, labels and year-named buttons as public WithEvents fields, so
' methods in this class can bind to their events through Handles clauses.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Each field is Nothing until assigned; being WithEvents, assigning a new control moves
    ''' Handles-bound methods from the old control to the new one.
    ''' </summary>
    Public WithEvents imgAnalysis1 As System.Windows.Forms.PictureBox
    Public WithEvents imgGreen As System.Windows.Forms.PictureBox
    Public WithEvents imgBlue As System.Windows.Forms.PictureBox
    Public WithEvents imgRed As System.Windows.Forms.PictureBox
    Public WithEvents lblGreen As System.Windows.Forms.Label
    Public WithEvents lblRed As System.Windows.Forms.Label
    Public WithEvents imgEven As System.Windows.Forms.PictureBox
    Public WithEvents lblEven As System.Windows.Forms.Label
    Public WithEvents imgOdd As System.Windows.Forms.PictureBox
    Public WithEvents lblBlue As System.Windows.Forms.Label
    Public WithEvents lblOdd As System.Windows.Forms.Label
    ''' <summary>
    ''' Sixteen buttons, one per year from 1989 to 2004, declared out of numeric order; each is its
    ''' own field, so adding a year needs a new field rather than an array entry.
    ''' </summary>
    Public WithEvents cmdPass1989 As System.Windows.Forms.Button
    Public WithEvents cmdPass2000 As System.Windows.Forms.Button
    Public WithEvents cmdPass1990 As System.Windows.Forms.Button
    Public WithEvents cmdPass2001 As System.Windows.Forms.Button
    Public WithEvents cmdPass2002 As System.Windows.Forms.Button
    Public WithEvents cmdPass2003 As System.Windows.Forms.Button
    Public WithEvents cmdPass2004 As System.Windows.Forms.Button
    Public WithEvents cmdPass1999 As System.Windows.Forms.Button
    Public WithEvents cmdPass1998 As System.Windows.Forms.Button
    Public WithEvents cmdPass1997 As System.Windows.Forms.Button
    Public WithEvents cmdPass1996 As System.Windows.Forms.Button
    Public WithEvents cmdPass1995 As System.Windows.Forms.Button
    Public WithEvents cmdPass1994 As System.Windows.Forms.Button
    Public WithEvents cmdPass1993 As System.Windows.Forms.Button
    Public WithEvents cmdPass1992 As System.Windows.Forms.Button
    Public WithEvents cmdPass1991 As System.Windows.Forms.Button

#End Region

End Class
