' Holds twelve buttons, two labels and four sort radio buttons as WithEvents fields, so methods
' can bind to their events with Handles clauses.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared Public, so any code holding a form instance can read or change these controls
    ''' directly.
    ''' </summary>
    Public WithEvents cmdOpen As System.Windows.Forms.Button
    Public WithEvents cmdSave As System.Windows.Forms.Button
    Public WithEvents cmdPrintGen As System.Windows.Forms.Button
    Public WithEvents cmdReset As System.Windows.Forms.Button
    Public WithEvents btnSetting As System.Windows.Forms.Button
    Public WithEvents lblSmall As System.Windows.Forms.Label
    Public WithEvents lblLarge As System.Windows.Forms.Label
    Public WithEvents cmd2006 As System.Windows.Forms.Button
    Public WithEvents cmdPass2006 As System.Windows.Forms.Button
    ''' <summary>
    ''' A RadioButton raises CheckedChanged when it is cleared as well as when it is checked, so a
    ''' handler may also run for the option being left.
    ''' </summary>
    Public WithEvents optSortTotal As System.Windows.Forms.RadioButton
    Public WithEvents optSortSpecial As System.Windows.Forms.RadioButton
    Public WithEvents optSortSeparate As System.Windows.Forms.RadioButton
    Public WithEvents optSortNumber As System.Windows.Forms.RadioButton
    Public WithEvents cmdSavePass As System.Windows.Forms.Button
    Public WithEvents cmdPass2007 As System.Windows.Forms.Button
    Public WithEvents cmdPass2008 As System.Windows.Forms.Button
    Public WithEvents cmd2007 As System.Windows.Forms.Button
    Public WithEvents cmd2008 As System.Windows.Forms.Button
End Class
