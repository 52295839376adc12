' Declares the controls and the state fields of a Windows Forms window, with no methods of its
' own. Because the class is Partial, every declaration of frmSumStatistic in the assembly compiles
' into one type, so these fields are shared by all of its members. The controls are a set of
' lblSum labels and pbr progress bars named by number, plus command buttons, check boxes, a timer
' and a rich text box. The plain fields keep a cancel flag, timing values, animation counters and
' references to two other forms.
Imports System.Math
Imports System.Windows.Forms.ProgressBar

Partial Public Class frmSumStatistic
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with a Handles clause on these controls receive their
    ''' events, and assigning a new control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents chkShowUpdateStatus As System.Windows.Forms.CheckBox
    Friend WithEvents cmdPause As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    ''' <summary>
    ''' The field name is the same as its type name, so inside this class an unqualified ProgressBar
    ''' means this field, and the type has to be written in full as it is here.
    ''' </summary>
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents grpSource As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update controls
    ''' directly, but a long handler blocks the window; it raises nothing until it is enabled or
    ''' started.
    ''' </summary>
    Friend WithEvents tmrButton As System.Windows.Forms.Timer
    Friend WithEvents chkShowBallEffect As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A RichTextBox holds formatted text, so its content can be written through its Text or Rtf
    ''' property.
    ''' </summary>
    Friend WithEvents rtbStatistic As System.Windows.Forms.RichTextBox
    Friend WithEvents grpSumStatistic As System.Windows.Forms.GroupBox
    Friend WithEvents grpMaxMin As System.Windows.Forms.GroupBox
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblSum labels carry a number in their names, but they are declared out of numeric order,
    ''' and the order of these fields has no effect on layout or tab order.
    ''' </summary>
    Friend WithEvents lblSum21 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ProgressBar throws ArgumentOutOfRangeException when Value is set outside Minimum to
    ''' Maximum, so any value put on these bars must be kept within the range they are given.
    ''' </summary>
    Friend WithEvents pbr21_30 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSum22 As System.Windows.Forms.Label
    Friend WithEvents lblSum23 As System.Windows.Forms.Label
    Friend WithEvents lblSum24 As System.Windows.Forms.Label
    Friend WithEvents lblSum25 As System.Windows.Forms.Label
    Friend WithEvents lblSum26 As System.Windows.Forms.Label
    Friend WithEvents lblSum27 As System.Windows.Forms.Label
    Friend WithEvents lblSum28 As System.Windows.Forms.Label
    Friend WithEvents lblSum29 As System.Windows.Forms.Label
    Friend WithEvents lblSum30 As System.Windows.Forms.Label
    Friend WithEvents lblSum38 As System.Windows.Forms.Label
    Friend WithEvents lblSum32 As System.Windows.Forms.Label
    Friend WithEvents lblSum39 As System.Windows.Forms.Label
    Friend WithEvents lblSum35 As System.Windows.Forms.Label
    Friend WithEvents lblSum40 As System.Windows.Forms.Label
    Friend WithEvents lblSum31 As System.Windows.Forms.Label
    Friend WithEvents lblSum33 As System.Windows.Forms.Label
    Friend WithEvents lblSum37 As System.Windows.Forms.Label
    Friend WithEvents lblSum34 As System.Windows.Forms.Label
    Friend WithEvents lblSum36 As System.Windows.Forms.Label
    ''' <summary>
    ''' The pbr fields are named for ranges ten wide, from pbr21_30 through pbr171_180, which with
    ''' ProgressBar makes 17 progress bar fields in all.
    ''' </summary>
    Friend WithEvents pbr31_40 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSum44 As System.Windows.Forms.Label
    Friend WithEvents lblSum47 As System.Windows.Forms.Label
    Friend WithEvents lblSum43 As System.Windows.Forms.Label
    Friend WithEvents lblSum41 As System.Windows.Forms.Label
    Friend WithEvents lblSum50 As System.Windows.Forms.Label
    Friend WithEvents lblSum45 As System.Windows.Forms.Label
    Friend WithEvents lblSum49 As System.Windows.Forms.Label
    Friend WithEvents lblSum42 As System.Windows.Forms.Label
    Friend WithEvents lblSum48 As System.Windows.Forms.Label
    Friend WithEvents lblSum46 As System.Windows.Forms.Label
    Friend WithEvents pbr41_50 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' Declared as a Button, unlike the lblSum fields around it, so code that treats the lblSum
    ''' group as Labels cannot include it as one.
    ''' </summary>
    Friend WithEvents btnSum60 As System.Windows.Forms.Button
    Friend WithEvents lblSum53 As System.Windows.Forms.Label
    Friend WithEvents lblSum55 As System.Windows.Forms.Label
    Friend WithEvents lblSum52 As System.Windows.Forms.Label
    Friend WithEvents lblSum58 As System.Windows.Forms.Label
    Friend WithEvents lblSum56 As System.Windows.Forms.Label
    Friend WithEvents pbr51_60 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSum60 As System.Windows.Forms.Label
    Friend WithEvents lblSum59 As System.Windows.Forms.Label
    Friend WithEvents lblSum51 As System.Windows.Forms.Label
    Friend WithEvents lblSum54 As System.Windows.Forms.Label
    Friend WithEvents lblSum57 As System.Windows.Forms.Label
    Friend WithEvents pbr61_70 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr71_80 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' pbr91_100 is declared before pbr81_90; the order has no runtime meaning.
    ''' </summary>
    Friend WithEvents pbr91_100 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr81_90 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr101_110 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr111_120 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr121_130 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr131_140 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr141_150 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr151_160 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr161_170 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr171_180 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSum89 As System.Windows.Forms.Label
    Friend WithEvents lblSum90 As System.Windows.Forms.Label
    Friend WithEvents lblSum86 As System.Windows.Forms.Label
    Friend WithEvents lblSum83 As System.Windows.Forms.Label
    Friend WithEvents lblSum85 As System.Windows.Forms.Label
    Friend WithEvents lblSum95 As System.Windows.Forms.Label
    Friend WithEvents lblSum93 As System.Windows.Forms.Label
    Friend WithEvents lblSum96 As System.Windows.Forms.Label
    Friend WithEvents lblSum100 As System.Windows.Forms.Label
    Friend WithEvents lblSum99 As System.Windows.Forms.Label
    Friend WithEvents lblSum91 As System.Windows.Forms.Label
    Friend WithEvents lblSum94 As System.Windows.Forms.Label
    Friend WithEvents lblSum97 As System.Windows.Forms.Label
    Friend WithEvents lblSum98 As System.Windows.Forms.Label
    Friend WithEvents lblSum92 As System.Windows.Forms.Label
    Friend WithEvents lblSum105 As System.Windows.Forms.Label
    Friend WithEvents lblSum103 As System.Windows.Forms.Label
    Friend WithEvents lblSum106 As System.Windows.Forms.Label
    Friend WithEvents lblSum110 As System.Windows.Forms.Label
    Friend WithEvents lblSum109 As System.Windows.Forms.Label
    Friend WithEvents lblSum101 As System.Windows.Forms.Label
    Friend WithEvents lblSum104 As System.Windows.Forms.Label
    Friend WithEvents lblSum107 As System.Windows.Forms.Label
    Friend WithEvents lblSum108 As System.Windows.Forms.Label
    Friend WithEvents lblSum102 As System.Windows.Forms.Label
    Friend WithEvents lblSum113 As System.Windows.Forms.Label
    Friend WithEvents lblSum115 As System.Windows.Forms.Label
    Friend WithEvents lblSum112 As System.Windows.Forms.Label
    Friend WithEvents lblSum118 As System.Windows.Forms.Label
    Friend WithEvents lblSum117 As System.Windows.Forms.Label
    Friend WithEvents lblSum114 As System.Windows.Forms.Label
    Friend WithEvents lblSum119 As System.Windows.Forms.Label
    Friend WithEvents lblSum120 As System.Windows.Forms.Label
    Friend WithEvents lblSum116 As System.Windows.Forms.Label
    Friend WithEvents lblSum127 As System.Windows.Forms.Label
    Friend WithEvents lblSum124 As System.Windows.Forms.Label
    Friend WithEvents lblSum129 As System.Windows.Forms.Label
    Friend WithEvents lblSum130 As System.Windows.Forms.Label
    Friend WithEvents lblSum126 As System.Windows.Forms.Label
    Friend WithEvents lblSum123 As System.Windows.Forms.Label
    Friend WithEvents lblSum125 As System.Windows.Forms.Label
    Friend WithEvents lblSum122 As System.Windows.Forms.Label
    Friend WithEvents lblSum128 As System.Windows.Forms.Label
    Friend WithEvents lblSum131 As System.Windows.Forms.Label
    Friend WithEvents lblSum139 As System.Windows.Forms.Label
    Friend WithEvents lblSum140 As System.Windows.Forms.Label
    Friend WithEvents lblSum136 As System.Windows.Forms.Label
    Friend WithEvents lblSum133 As System.Windows.Forms.Label
    Friend WithEvents lblSum135 As System.Windows.Forms.Label
    Friend WithEvents lblSum132 As System.Windows.Forms.Label
    Friend WithEvents lblSum134 As System.Windows.Forms.Label
    Friend WithEvents lblSum138 As System.Windows.Forms.Label
    Friend WithEvents lblSum137 As System.Windows.Forms.Label
    Friend WithEvents lblSum144 As System.Windows.Forms.Label
    Friend WithEvents lblSum148 As System.Windows.Forms.Label
    Friend WithEvents lblSum147 As System.Windows.Forms.Label
    Friend WithEvents lblSum142 As System.Windows.Forms.Label
    Friend WithEvents lblSum145 As System.Windows.Forms.Label
    Friend WithEvents lblSum143 As System.Windows.Forms.Label
    Friend WithEvents lblSum146 As System.Windows.Forms.Label
    Friend WithEvents lblSum150 As System.Windows.Forms.Label
    Friend WithEvents lblSum149 As System.Windows.Forms.Label
    Friend WithEvents lblSum141 As System.Windows.Forms.Label
    Friend WithEvents lblSum151 As System.Windows.Forms.Label
    Friend WithEvents lblSum154 As System.Windows.Forms.Label
    Friend WithEvents lblSum158 As System.Windows.Forms.Label
    Friend WithEvents lblSum157 As System.Windows.Forms.Label
    Friend WithEvents lblSum152 As System.Windows.Forms.Label
    Friend WithEvents lblSum155 As System.Windows.Forms.Label
    Friend WithEvents lblSum153 As System.Windows.Forms.Label
    Friend WithEvents lblSum156 As System.Windows.Forms.Label
    Friend WithEvents lblSum160 As System.Windows.Forms.Label
    Friend WithEvents lblSum159 As System.Windows.Forms.Label
    Friend WithEvents lblSum167 As System.Windows.Forms.Label
    Friend WithEvents lblSum162 As System.Windows.Forms.Label
    Friend WithEvents lblSum165 As System.Windows.Forms.Label
    Friend WithEvents lblSum163 As System.Windows.Forms.Label
    Friend WithEvents lblSum166 As System.Windows.Forms.Label
    Friend WithEvents lblSum170 As System.Windows.Forms.Label
    Friend WithEvents lblSum169 As System.Windows.Forms.Label
    Friend WithEvents lblSum161 As System.Windows.Forms.Label
    Friend WithEvents lblSum164 As System.Windows.Forms.Label
    Friend WithEvents lblSum168 As System.Windows.Forms.Label
    Friend WithEvents lblSum178 As System.Windows.Forms.Label
    Friend WithEvents lblSum174 As System.Windows.Forms.Label
    Friend WithEvents lblSum171 As System.Windows.Forms.Label
    Friend WithEvents lblSum179 As System.Windows.Forms.Label
    Friend WithEvents lblSum180 As System.Windows.Forms.Label
    Friend WithEvents lblSum176 As System.Windows.Forms.Label
    Friend WithEvents lblSum173 As System.Windows.Forms.Label
    Friend WithEvents lblSum175 As System.Windows.Forms.Label
    Friend WithEvents lblSum172 As System.Windows.Forms.Label
    Friend WithEvents lblSum177 As System.Windows.Forms.Label
    Friend WithEvents lblSum185 As System.Windows.Forms.Label
    Friend WithEvents lblSum182 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblSum fields above 180 are 182, 183 and 185.
    ''' </summary>
    Friend WithEvents lblSum183 As System.Windows.Forms.Label

    ''' <summary>
    ''' A Const is fixed at compile time and can be used where a constant expression is required; as
    ''' an Int16 it must lie between -32768 and 32767.
    ''' </summary>
    Private Const RECENTYEAR As Int16 = 2026
    ''' <summary>
    ''' Int16 counters start at 0, and arithmetic that goes past 32767 throws OverflowException
    ''' unless overflow checking is turned off.
    ''' </summary>
    Private animationButtonCount As Int16
    ''' <summary>
    ''' Same Int16 range and zero start as animationButtonCount.
    ''' </summary>
    Private animationButtonSelect As Int16
    ''' <summary>
    ''' Holds Nothing until it is assigned, so a member must be called on it only after a frmMark6
    ''' instance has been stored here.
    ''' </summary>
    Private Frm1 As frmMark6
    ''' <summary>
    ''' Likewise Nothing until a frmFilter is assigned.
    ''' </summary>
    Private Frm2 As frmFilter

    ''' <summary>
    ''' Dim at class level in a class is Private; the flag starts as False.
    ''' </summary>
    Dim cancelGeneration As Boolean

    ''' <summary>
    ''' A Date field defaults to Date.MinValue, so any elapsed time measured from it is only
    ''' meaningful once it has been assigned.
    ''' </summary>
    Dim startTime As Date
    ''' <summary>
    ''' Double allows fractional counts and never overflows with an exception; past its range it
    ''' becomes infinity.
    ''' </summary>
    Dim lastCount As Double
    ''' <summary>
    ''' Int16 limits this to whole seconds from -32768 to 32767.
    ''' </summary>
    Dim lastCalculateSec As Int16
    ''' <summary>
    ''' Double, starting at 0.
    ''' </summary>
    Dim time As Double
    ''' <summary>
    ''' Defaults to Date.MinValue, like startTime.
    ''' </summary>
    Dim statusHi As Date

    ''' <summary>
    ''' Int16, starting at 0 and limited to -32768 through 32767.
    ''' </summary>
    Dim numberDraw As Int16
End Class
