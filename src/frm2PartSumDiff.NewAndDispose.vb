Option Explicit On 


Partial Public Class frm2PartSumDiff
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls declared below stay Nothing until InitializeComponent runs, so any setup that
    ''' touches them has to come after this call.
    ''' </summary>
    Public Sub New()

        ' ­Ëły©I¸s´y¨Ń InitializeComponent () ­n. 
        InitializeComponent()

        ' b InitializeComponent() ©I¸sŞş«á­±˛K¤[©Ň¦łŞě©lŞší]¤8˝X¦C¤J¤C 
    End Sub
    '2020/04.08 §â Array ¦bŔÉ®×­ěĽËŞş 0 ¨ń¨Ď¤¤¶}©l¦C¦ě¦sŞş¶ĽŚJ°µ¨ěŞş¸ę®Ć¦ű°ĘĽW±j¬°°O¸Ü
    Friend ResultPassArray(0 To 157, 0 To 8) As Short             '§â©l¸ńÄw¤@˛KŤŘ»sŚ¨ 7 ¦Ź˛˛«˙¸ą˝X¬ö¦b¦C¤Ŕ¦ń©M®É¶ˇ©ł¤Ŕ¦ń
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 141 Short slots, indices 0 through 140, each
    ''' capped at 32767.
    ''' </summary>
    Friend distanceArray(0 To 140) As Short                       '2022¦~5¤ë23¤é¤¤§â¤@¦éĎ´°Ę¶ZÂ÷ł]¬°°}¦CĐÎ¦ˇ°µ¬°ĎÉľľ

    'Windows ˛Î¦Ň Windows Form ­Ëły©Ň­n

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when the form has no designer components. When disposing is
        ' False the call comes from the finalizer, and other managed objects must not be touched
        ' then.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths so the base form always releases its own window and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

    'Windows ­Ëły»ϡ­n
    ''' <summary>
    ''' The lblPercent labels are Public while the other controls are Friend, so only these labels
    ''' can be reached from outside the assembly.
    ''' </summary>
    Public WithEvents lblPercent41_50 As System.Windows.Forms.Label
    Public WithEvents lblPercent1_10 As System.Windows.Forms.Label
    Public WithEvents lblPercent11_20 As System.Windows.Forms.Label
    Public WithEvents lblPercent21_30 As System.Windows.Forms.Label
    Public WithEvents lblPercent31_40 As System.Windows.Forms.Label

End Class
