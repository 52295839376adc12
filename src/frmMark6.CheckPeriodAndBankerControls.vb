' Declares form fields for six controls and an image list, each WithEvents, so that Handles
' clauses in this class can bind to their events.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    Public WithEvents lblPlus As System.Windows.Forms.Label
    Public WithEvents cmdCheckPeriod As System.Windows.Forms.Button
    Public WithEvents optBanker As System.Windows.Forms.RadioButton
    Public WithEvents ImageStyle3On As System.Windows.Forms.ImageList
    Public WithEvents lblWinLose As System.Windows.Forms.Label
    Public WithEvents imgLastDrawPlus As System.Windows.Forms.Label
End Class
