' Declares a Windows Forms window whose fields are its controls and a small set of working state.
' The controls are a rich text box, two group boxes, a checkbox, a set of numbered labels, range
' labels each paired with a progress bar of the same suffix from 1_10 to 131_140, and a set of
' buttons including a cancel button. The state fields hold references to a frmMark6 and a
' frmFilter form, animation counters, a cancellation flag and timing values. None of them is given
' a value here, so each starts at its type's default until other code sets it.
Partial Public Class frm2PartSumDiff
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets a method of this class attach to the control's events with a Handles
    ''' clause, and assigning a different control to the field moves those handlers to the new
    ''' instance, so these fields should be replaced only when that is wanted.
    ''' </summary>
    Friend WithEvents rtbStatistic As System.Windows.Forms.RichTextBox
    Friend WithEvents grpMaxMin As System.Windows.Forms.GroupBox
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents lblMaxCount As System.Windows.Forms.Label
    Friend WithEvents chkShowBallEffect As System.Windows.Forms.CheckBox
    Friend WithEvents grpSumStatistic As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Range progress bars; together with the lblDistanceN_M labels below, every range from 1_10 to
    ''' 131_140 has exactly one bar and one label with the same name suffix, so code that updates
    ''' ranges by name must keep the two sets in step.
    ''' </summary>
    Friend WithEvents pbr41_50 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr11_20 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr21_30 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr31_40 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' The labels lblDistance1 to lblDistance50 are declared out of numeric order, so the
    ''' declaration order carries no meaning and code should reach each label by its name.
    ''' </summary>
    Friend WithEvents lblDistance1 As System.Windows.Forms.Label
    Friend WithEvents lblDistance11 As System.Windows.Forms.Label
    Friend WithEvents lblDistance2 As System.Windows.Forms.Label
    Friend WithEvents lblDistance3 As System.Windows.Forms.Label
    Friend WithEvents lblDistance4 As System.Windows.Forms.Label
    Friend WithEvents lblDistance5 As System.Windows.Forms.Label
    Friend WithEvents lblDistance6 As System.Windows.Forms.Label
    Friend WithEvents lblDistance7 As System.Windows.Forms.Label
    Friend WithEvents lblDistance8 As System.Windows.Forms.Label
    Friend WithEvents lblDistance9 As System.Windows.Forms.Label
    Friend WithEvents lblDistance10 As System.Windows.Forms.Label
    Friend WithEvents lblDistance18 As System.Windows.Forms.Label
    Friend WithEvents lblDistance12 As System.Windows.Forms.Label
    Friend WithEvents lblDistance19 As System.Windows.Forms.Label
    Friend WithEvents lblDistance15 As System.Windows.Forms.Label
    Friend WithEvents lblDistance20 As System.Windows.Forms.Label
    Friend WithEvents lblDistance13 As System.Windows.Forms.Label
    Friend WithEvents lblDistance17 As System.Windows.Forms.Label
    Friend WithEvents lblDistance14 As System.Windows.Forms.Label
    Friend WithEvents lblDistance16 As System.Windows.Forms.Label
    Friend WithEvents lblDistance24 As System.Windows.Forms.Label
    Friend WithEvents lblDistance27 As System.Windows.Forms.Label
    Friend WithEvents lblDistance23 As System.Windows.Forms.Label
    Friend WithEvents lblDistance21 As System.Windows.Forms.Label
    Friend WithEvents lblDistance30 As System.Windows.Forms.Label
    Friend WithEvents lblDistance25 As System.Windows.Forms.Label
    Friend WithEvents lblDistance29 As System.Windows.Forms.Label
    Friend WithEvents lblDistance22 As System.Windows.Forms.Label
    Friend WithEvents lblDistance28 As System.Windows.Forms.Label
    Friend WithEvents lblDistance26 As System.Windows.Forms.Label
    ''' <summary>
    ''' btn0 to btn40 step by ten, while btnAdd1 to btnAdd10 further down step by one; like every
    ''' control here, each can be bound to a click handler through WithEvents.
    ''' </summary>
    Friend WithEvents btn40 As System.Windows.Forms.Button
    Friend WithEvents lblDistance33 As System.Windows.Forms.Label
    Friend WithEvents lblDistance35 As System.Windows.Forms.Label
    Friend WithEvents lblDistance32 As System.Windows.Forms.Label
    Friend WithEvents lblDistance38 As System.Windows.Forms.Label
    Friend WithEvents lblDistance36 As System.Windows.Forms.Label
    Friend WithEvents lblDistance40 As System.Windows.Forms.Label
    Friend WithEvents lblDistance39 As System.Windows.Forms.Label
    Friend WithEvents lblDistance31 As System.Windows.Forms.Label
    Friend WithEvents lblDistance34 As System.Windows.Forms.Label
    Friend WithEvents lblDistance37 As System.Windows.Forms.Label
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btnAdd6 As System.Windows.Forms.Button
    Friend WithEvents btnAdd2 As System.Windows.Forms.Button
    Friend WithEvents btnAdd4 As System.Windows.Forms.Button
    Friend WithEvents btnAdd8 As System.Windows.Forms.Button
    Friend WithEvents btnAdd9 As System.Windows.Forms.Button
    Friend WithEvents btnAdd7 As System.Windows.Forms.Button
    Friend WithEvents btnAdd3 As System.Windows.Forms.Button
    Friend WithEvents btnAdd1 As System.Windows.Forms.Button
    Friend WithEvents btnAdd5 As System.Windows.Forms.Button
    Friend WithEvents btnAdd10 As System.Windows.Forms.Button
    Friend WithEvents btnBlank As System.Windows.Forms.Button
    Friend WithEvents btn10 As System.Windows.Forms.Button
    Friend WithEvents btn20 As System.Windows.Forms.Button
    Friend WithEvents btn30 As System.Windows.Forms.Button
    Friend WithEvents btnDistancePercentage As System.Windows.Forms.Button
    Friend WithEvents lblDistance46 As System.Windows.Forms.Label
    Friend WithEvents lblDistance50 As System.Windows.Forms.Label
    Friend WithEvents lblDistance49 As System.Windows.Forms.Label
    Friend WithEvents lblDistance41 As System.Windows.Forms.Label
    Friend WithEvents lblDistance44 As System.Windows.Forms.Label
    Friend WithEvents lblDistance47 As System.Windows.Forms.Label
    Friend WithEvents lblDistance48 As System.Windows.Forms.Label
    Friend WithEvents lblDistance42 As System.Windows.Forms.Label
    Friend WithEvents lblDistance45 As System.Windows.Forms.Label
    Friend WithEvents lblDistance43 As System.Windows.Forms.Label
    ''' <summary>
    ''' Range labels run in tens from 1_10 up to 131_140, and each one's suffix matches a pbr field.
    ''' </summary>
    Friend WithEvents lblDistance1_10 As System.Windows.Forms.Label
    Friend WithEvents lblDistance11_20 As System.Windows.Forms.Label
    Friend WithEvents lblDistance21_30 As System.Windows.Forms.Label
    Friend WithEvents lblDistance31_40 As System.Windows.Forms.Label
    Friend WithEvents lblDistance41_50 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' The second group of numbered labels covers only some values from 103 to 130 rather than a
    ''' full run, so a loop that builds names such as lblDistance followed by a number must allow
    ''' for numbers that have no field.
    ''' </summary>
    Friend WithEvents lblDistance124 As System.Windows.Forms.Label
    Friend WithEvents lblDistance121 As System.Windows.Forms.Label
    Friend WithEvents lblDistance129 As System.Windows.Forms.Label
    Friend WithEvents lblDistance130 As System.Windows.Forms.Label
    Friend WithEvents lblDistance126 As System.Windows.Forms.Label
    Friend WithEvents lblDistance128 As System.Windows.Forms.Label
    Friend WithEvents lblDistance122 As System.Windows.Forms.Label
    Friend WithEvents lblDistance125 As System.Windows.Forms.Label
    Friend WithEvents lblDistance123 As System.Windows.Forms.Label
    Friend WithEvents lblDistance116 As System.Windows.Forms.Label
    Friend WithEvents lblDistance118 As System.Windows.Forms.Label
    Friend WithEvents lblDistance112 As System.Windows.Forms.Label
    Friend WithEvents lblDistance119 As System.Windows.Forms.Label
    Friend WithEvents lblDistance115 As System.Windows.Forms.Label
    Friend WithEvents lblDistance120 As System.Windows.Forms.Label
    Friend WithEvents lblDistance111 As System.Windows.Forms.Label
    Friend WithEvents lblDistance113 As System.Windows.Forms.Label
    Friend WithEvents lblDistance117 As System.Windows.Forms.Label
    Friend WithEvents lblDistance114 As System.Windows.Forms.Label
    Friend WithEvents lblDistance106 As System.Windows.Forms.Label
    Friend WithEvents lblDistance104 As System.Windows.Forms.Label
    Friend WithEvents lblDistance107 As System.Windows.Forms.Label
    Friend WithEvents lblDistance103 As System.Windows.Forms.Label
    Friend WithEvents lblDistance51_60 As System.Windows.Forms.Label
    Friend WithEvents lblDistance61_70 As System.Windows.Forms.Label
    Friend WithEvents lblDistance71_80 As System.Windows.Forms.Label
    Friend WithEvents lblDistance81_90 As System.Windows.Forms.Label
    Friend WithEvents lblDistance91_100 As System.Windows.Forms.Label
    Friend WithEvents pbr51_60 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr91_100 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr61_70 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr71_80 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr81_90 As System.Windows.Forms.ProgressBar
    Friend WithEvents lblDistance101_110 As System.Windows.Forms.Label
    Friend WithEvents lblDistance111_120 As System.Windows.Forms.Label
    Friend WithEvents lblDistance121_130 As System.Windows.Forms.Label
    Friend WithEvents lblDistance131_140 As System.Windows.Forms.Label
    Friend WithEvents pbr121_130 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr111_120 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr101_110 As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr1_10 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' This bar belongs to none of the ranges. Its name matches its type's name, so inside the
    ''' class the bare word ProgressBar means this field, and the type has to be written with its
    ''' namespace, as these declarations do.
    ''' </summary>
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents pbr131_140 As System.Windows.Forms.ProgressBar

#End Region

    ''' <summary>
    ''' A Const is inlined wherever it is read, so any change to this year value takes effect only
    ''' after the code that reads it is rebuilt.
    ''' </summary>
    Const RECENTYEAR As Short = 2026

    ''' <summary>
    ''' Both form references start as Nothing and nothing here assigns them, so any member call on
    ''' either must come after other code has set it.
    ''' </summary>
    Private Frm1 As frmMark6
    Private Frm2 As frmFilter
    ''' <summary>
    ''' Short limits this count to the range -32768 to 32767.
    ''' </summary>
    Private animationButtonCount As Short               ' number of buttons which are randomly selected
    Private animationButtonSelect As Short          ' selected button for click to flash
    ''' <summary>
    ''' Starts as False; code that sets it to True has to reset it before another run, or that run
    ''' would see a stale request.
    ''' </summary>
    Private cancelGeneration As Boolean
    ''' <summary>
    ''' Until it is set, this holds DateTime.MinValue, so any elapsed time measured from it before a
    ''' start would come out very large.
    ''' </summary>
    Private startTime As DateTime
    ''' <summary>
    ''' Both timing values start at zero, so a rate that divides by either must guard against
    ''' division by zero on the first pass.
    ''' </summary>
    Private lastCount As Double
    Private lastCalculateSec As Short
    Private time As Double
    ''' <summary>
    ''' Starts as DateTime.MinValue like startTime.
    ''' </summary>
    Private statusHi As DateTime
    ''' <summary>
    ''' Starts at zero and, as a Short, cannot exceed 32767.
    ''' </summary>
    Private numberDraw As Short

End Class
