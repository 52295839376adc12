' Declares the fields of a Windows Forms dialog: group boxes of radio buttons, save and cancel
' buttons, a timer, two references to other forms, two Short counters and a Byte value. The class
' is Partial, so the controls are created, laid out and wired to handlers in its other parts, and
' these lines only reserve the fields. Because each control is declared WithEvents, methods
' elsewhere in the class can attach to its events with Handles clauses.
Partial Public Class frmFilter
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer 屬性"

    ''' <summary>
    ''' In the usual designer pattern, this container collects non-visual components such as a timer
    ''' so they are disposed along with the form; until something is assigned it is Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#End Region

    Friend WithEvents grpButton As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update the buttons
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents tmrButton As System.Windows.Forms.Timer
    Friend WithEvents grpSuccessive As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The numeric suffixes differ from group to group (this group has 2 to 6, the color group has
    ''' 0, 2 and 3), so code that maps a number to a control cannot assume one fixed range.
    ''' </summary>
    Friend WithEvents optSuccessive3 As System.Windows.Forms.RadioButton
    Friend WithEvents optSuccessive6 As System.Windows.Forms.RadioButton
    Friend WithEvents optSuccessive2 As System.Windows.Forms.RadioButton
    Friend WithEvents optSuccessive5 As System.Windows.Forms.RadioButton
    Friend WithEvents optSuccessive4 As System.Windows.Forms.RadioButton
    Friend WithEvents grpColor As System.Windows.Forms.GroupBox
    Friend WithEvents optColor2 As System.Windows.Forms.RadioButton
    Friend WithEvents optColor3 As System.Windows.Forms.RadioButton
    Friend WithEvents optColor0 As System.Windows.Forms.RadioButton
    Friend WithEvents grpEvenOdd As System.Windows.Forms.GroupBox
    Friend WithEvents optEvenOdd3 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvenOdd6 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvenOdd2 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvenOdd5 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvenOdd4 As System.Windows.Forms.RadioButton
    Friend WithEvents grpMultiple As System.Windows.Forms.GroupBox
    Friend WithEvents optMultiple3 As System.Windows.Forms.RadioButton
    Friend WithEvents optMultiple6 As System.Windows.Forms.RadioButton
    Friend WithEvents optMultiple2 As System.Windows.Forms.RadioButton
    Friend WithEvents optMultiple5 As System.Windows.Forms.RadioButton
    Friend WithEvents optMultiple4 As System.Windows.Forms.RadioButton
    Friend WithEvents grpEvenOddCount As System.Windows.Forms.GroupBox
    Friend WithEvents optEvenOddCount5 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvenOddCount0 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvenOddCount4 As System.Windows.Forms.RadioButton
    Friend WithEvents optEvenOddCount6 As System.Windows.Forms.RadioButton
    Friend WithEvents optPrimeCount3 As System.Windows.Forms.RadioButton
    Friend WithEvents optPrimeCount6 As System.Windows.Forms.RadioButton
    Friend WithEvents optPrimeCount2 As System.Windows.Forms.RadioButton
    Friend WithEvents optPrimeCount5 As System.Windows.Forms.RadioButton
    Friend WithEvents optPrimeCount0 As System.Windows.Forms.RadioButton
    Friend WithEvents optPrimeCount4 As System.Windows.Forms.RadioButton
    Friend WithEvents grpInSequence As System.Windows.Forms.GroupBox
    Friend WithEvents grpPrimeCount As System.Windows.Forms.GroupBox
    Friend WithEvents grpLastDigitCount As System.Windows.Forms.GroupBox
    Friend WithEvents optLastDigitCount3 As System.Windows.Forms.RadioButton
    Friend WithEvents optLastDigitCount2 As System.Windows.Forms.RadioButton
    Friend WithEvents optLastDigitCount5 As System.Windows.Forms.RadioButton
    Friend WithEvents optLastDigitCount0 As System.Windows.Forms.RadioButton
    Friend WithEvents optLastDigitCount4 As System.Windows.Forms.RadioButton
    Friend WithEvents grpLastDigit As System.Windows.Forms.GroupBox
    Friend WithEvents optLastDigit3 As System.Windows.Forms.RadioButton
    Friend WithEvents optLastDigit2 As System.Windows.Forms.RadioButton
    Friend WithEvents optLastDigit5 As System.Windows.Forms.RadioButton
    Friend WithEvents optLastDigit4 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Both form references are Nothing until assigned, so any use must come after they are set.
    ''' </summary>
    Private Frm1 As frmMark6
    Private Frm2 As frmMain
    ''' <summary>
    ''' A Short holds -32768 to 32767. With VB's default overflow checking, incrementing 32767
    ''' raises an OverflowException instead of wrapping around.
    ''' </summary>
    Private animationButtonCount As Short
    Private animationButtonSelect As Short
    ''' <summary>
    ''' A Byte holds 0 to 255. With the default checks, adding 1 to 255 raises an OverflowException.
    ''' </summary>
    Private currentFilter As Byte
End Class
