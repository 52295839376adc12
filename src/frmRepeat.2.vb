' Declares the controls of a Windows Forms form as fields: an exit button, a check box, a
' file-open dialog, a tooltip, and sets of group boxes, labels and progress bars whose names carry
' a number from 2 to 7. Each set for 3 to 7 has a main group box, a same label, a percent label, a
' progress bar, and group boxes with labels suffixed 36, 40, 42, 45, 47 and 49. Every field is
' WithEvents, so a Handles clause naming it receives its events, and assigning a new control to it
' moves those handlers. Only the percent labels are Public; the rest are Friend, visible within
' the assembly.
Partial Public Class frmRepeat
	Inherits System.Windows.Forms.Form

    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents chkShowBallEffect As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents grpStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents grp7 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7Same As System.Windows.Forms.Label
    Friend WithEvents grp7_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_49 As System.Windows.Forms.Label
    Friend WithEvents grp7_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_47 As System.Windows.Forms.Label
    Friend WithEvents pbr7 As System.Windows.Forms.ProgressBar
    Friend WithEvents grp7_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_45 As System.Windows.Forms.Label
    Public WithEvents lbl7SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp7_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_42 As System.Windows.Forms.Label
    Friend WithEvents grp7_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_36 As System.Windows.Forms.Label
    Friend WithEvents grp7_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl7_40 As System.Windows.Forms.Label
    Friend WithEvents grp6 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6Same As System.Windows.Forms.Label
    Friend WithEvents grp6_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_49 As System.Windows.Forms.Label
    Friend WithEvents grp6_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_47 As System.Windows.Forms.Label
    Friend WithEvents pbr6 As System.Windows.Forms.ProgressBar
    Friend WithEvents grp6_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_45 As System.Windows.Forms.Label
    Public WithEvents lbl6SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp6_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_42 As System.Windows.Forms.Label
    Friend WithEvents grp6_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_36 As System.Windows.Forms.Label
    Friend WithEvents grp6_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl6_40 As System.Windows.Forms.Label
    Friend WithEvents grp5 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5Same As System.Windows.Forms.Label
    Friend WithEvents grp5_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_49 As System.Windows.Forms.Label
    Friend WithEvents grp5_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_47 As System.Windows.Forms.Label
    Friend WithEvents pbr5 As System.Windows.Forms.ProgressBar
    Friend WithEvents grp5_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_45 As System.Windows.Forms.Label
    Public WithEvents lbl5SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp5_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_42 As System.Windows.Forms.Label
    Friend WithEvents grp5_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_36 As System.Windows.Forms.Label
    Friend WithEvents grp5_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl5_40 As System.Windows.Forms.Label
    Friend WithEvents grp4 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4Same As System.Windows.Forms.Label
    Friend WithEvents grp4_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_49 As System.Windows.Forms.Label
    Friend WithEvents grp4_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_47 As System.Windows.Forms.Label
    Friend WithEvents pbr4 As System.Windows.Forms.ProgressBar
    Friend WithEvents grp4_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_45 As System.Windows.Forms.Label
    Public WithEvents lbl4SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp4_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_42 As System.Windows.Forms.Label
    Friend WithEvents grp4_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_36 As System.Windows.Forms.Label
    Friend WithEvents grp4_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl4_40 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grp3_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_49 As System.Windows.Forms.Label
    Friend WithEvents grp3_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_47 As System.Windows.Forms.Label
    Friend WithEvents grp3_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_45 As System.Windows.Forms.Label
    Friend WithEvents grp3_42 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_42 As System.Windows.Forms.Label
    Friend WithEvents grp3_36 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_36 As System.Windows.Forms.Label
    Friend WithEvents grp3_40 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3_40 As System.Windows.Forms.Label
    Friend WithEvents grp3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl3Same As System.Windows.Forms.Label
    Friend WithEvents pbr3 As System.Windows.Forms.ProgressBar
    Public WithEvents lbl3SamePercent As System.Windows.Forms.Label
    Friend WithEvents grp2_49 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_49 As System.Windows.Forms.Label
    Friend WithEvents grp2_47 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_47 As System.Windows.Forms.Label
    Friend WithEvents grp2_45 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl2_45 As System.Windows.Forms.Label
    Friend WithEvents grp2_42 As System.Windows.Forms.GroupBox
End Class
