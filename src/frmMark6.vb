Option Explicit On

Imports System.Math
Imports System.Object
Imports System.ValueType
Imports System.Delegate
Imports System.Threading

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Four numbered total labels, lblTotal1 to lblTotal4, sit beside the unnumbered lblTotal and
    ''' lblTotalBalls declared further down. Every field in this region is Friend, so any code in
    ''' the assembly can reach it. Each is also WithEvents, so a handler written with a Handles
    ''' clause on the field follows whatever control the field holds at the time. Assigning a new
    ''' control to the field detaches those handlers from the old one and attaches them to the new
    ''' one.
    ''' </summary>
    Friend WithEvents lblTotal4 As System.Windows.Forms.Label
    Friend WithEvents lblTotal3 As System.Windows.Forms.Label
    Friend WithEvents lblTotal2 As System.Windows.Forms.Label
    Friend WithEvents lblTotal1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The imgBall fields cover every number from 1 to 49, but they are declared out of numeric
    ''' order: 48, 49, 47, 44 and so on, with 1, 7 and 4 coming much later. A field's place in this
    ''' list tells nothing about the number it stands for. Go by the suffix in its name.
    ''' </summary>
    Friend WithEvents imgBall48 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall49 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall47 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall44 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall45 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall46 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall42 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall43 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall41 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall38 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall39 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall40 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall37 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall34 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall35 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall36 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall32 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall33 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall31 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall28 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall29 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall30 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall27 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall24 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall25 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall26 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall22 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall23 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall21 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall18 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall19 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall20 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall17 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall14 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall15 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall16 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall12 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall13 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall11 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall8 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall9 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall10 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall6 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A TabPage's controls exist whether or not the page is selected, so code can read and set
    ''' their properties while another tab is showing. Four tab page fields are declared here, with
    ''' the suffixes 0, 3, 4 and 5.
    ''' </summary>
    Friend WithEvents _tabMark6_TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents lblFace As System.Windows.Forms.Label
    ''' <summary>
    ''' This field has the same name as its type. Inside this class the bare name ProgressBar means
    ''' the field, so the type has to be written out in full, as here. Setting Value outside Minimum
    ''' to Maximum throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblMore As System.Windows.Forms.Label
    Friend WithEvents lblLess As System.Windows.Forms.Label
    ''' <summary>
    ''' The default MaxLength of 32767 characters limits only what the user types. Text assigned
    ''' from code is not cut to that length. For a multiline box, the Lines property splits the
    ''' current text at line breaks into a String array.
    ''' </summary>
    Friend WithEvents txtReadme As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A label repaints only when the UI thread is free. Text set on it inside a long loop running
    ''' on that thread shows up only after the loop ends, unless the label is refreshed explicitly.
    ''' </summary>
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents imgBall1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall7 As System.Windows.Forms.PictureBox
    Friend WithEvents imgBall4 As System.Windows.Forms.PictureBox
    Friend WithEvents _tabMark6_TabPage0 As System.Windows.Forms.TabPage
    Friend WithEvents _tabMark6_TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents _tabMark6_TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A file dialog's FileName is meaningful only when ShowDialog returns DialogResult.OK. After a
    ''' cancel, it still holds whatever it held before.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' PrintDialog edits the PrinterSettings of the PrintDocument assigned to its Document
    ''' property. The user's choices reach PrintDocument1 only if that link is made, or if the
    ''' settings are copied across after ShowDialog returns OK.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    ''' <summary>
    ''' PrintDocument raises PrintPage once per page. Another page follows only when the handler
    ''' sets e.HasMorePages to True.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' CheckFileExists defaults to True, so by default the dialog accepts only a file that exists
    ''' when it closes. The file can still be moved, deleted or locked before the code opens it, so
    ''' the open call needs its own error handling.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Assigning Checked from code raises CheckedChanged just as a click does. Handlers on these
    ''' analysis boxes therefore also run when code resets them, and they run before the assignment
    ''' returns.
    ''' </summary>
    Friend WithEvents chkAnalysis1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the image it replaces. Images created
    ''' on the fly, rather than taken from a form resource, keep their memory until collected unless
    ''' the replacing code disposes them. The imgAnalysis fields are declared in scattered numeric
    ''' order, like imgBall.
    ''' </summary>
    Friend WithEvents imgAnalysis7 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis6 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis44 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis43 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis45 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis41 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis40 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis42 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis39 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis37 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis38 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis17 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis16 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis18 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis14 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis13 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis15 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis12 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis10 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis11 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis35 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis34 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis36 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis32 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis31 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis33 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis30 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis28 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis29 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis26 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis25 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis27 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis23 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis22 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis24 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis21 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis19 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis20 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis8 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis9 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis49 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis48 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis46 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysis47 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex = -1 and SelectedItem = Nothing while no entry is chosen.
    ''' Code reading a year or draw from it has to allow for that state.
    ''' </summary>
    Friend WithEvents cboCheckYear As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Setting SelectedIndex or SelectedItem from code raises SelectedIndexChanged, exactly as a
    ''' user's choice does. If one combo's handler refills or selects in another combo, the second
    ''' handler runs inside the first, before the first returns.
    ''' </summary>
    Friend WithEvents cboCheckDraw As System.Windows.Forms.ComboBox
    Friend WithEvents lblCheckYear As System.Windows.Forms.Label
    Friend WithEvents lblHot As System.Windows.Forms.Label
    Friend WithEvents lblCold As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblAnalysis labels run from 1 to 49 with no gap, but they are declared in blocks out of
    ''' numeric order, such as 1, 9, 8, 7 and 11 through 18. Find a number's label by its suffix,
    ''' not by its place here.
    ''' </summary>
    Friend WithEvents lblAnalysis1 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis9 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis8 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis7 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis6 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis5 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis4 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis3 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis2 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis11 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis12 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis13 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis14 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis15 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis16 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis17 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis18 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis10 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis20 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis21 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis22 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis23 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis24 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis25 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis26 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis27 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis19 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis47 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis48 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis49 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis46 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis38 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis39 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis40 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis41 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis42 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis43 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis44 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis45 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis37 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis29 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis30 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis31 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis32 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis33 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis34 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis35 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis36 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysis28 As System.Windows.Forms.Label
    Friend WithEvents chkAnalysis2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting a GroupBox's Enabled to False greys out every control inside it without changing
    ''' their own Enabled values. Setting its Visible to False hides them all. Re-enabling the box
    ''' restores each child to its own setting.
    ''' </summary>
    Friend WithEvents grpTotalBalls As System.Windows.Forms.GroupBox
    Friend WithEvents grpCheckYear As System.Windows.Forms.GroupBox
    Friend WithEvents grpResult As System.Windows.Forms.GroupBox
    Friend WithEvents grpYear As System.Windows.Forms.GroupBox
    Friend WithEvents grpMatchRecords As System.Windows.Forms.GroupBox
    Friend WithEvents grpMust As System.Windows.Forms.GroupBox
    Friend WithEvents grpBelieve As System.Windows.Forms.GroupBox
    Friend WithEvents grpAnalysisResult As System.Windows.Forms.GroupBox
    Friend WithEvents grpProbability As System.Windows.Forms.GroupBox
    Friend WithEvents chkAnalysis4 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' An ImageList resizes every image to its single ImageSize, so all images drawn from one list
    ''' share one size. Asking for an index beyond Images.Count - 1 throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ImageListOrange As System.Windows.Forms.ImageList
    Friend WithEvents chkAnalysis5 As System.Windows.Forms.CheckBox
    Friend WithEvents imgPaypal As System.Windows.Forms.PictureBox
    Friend WithEvents chkAnalysis6 As System.Windows.Forms.CheckBox
    Friend WithEvents grpTime As System.Windows.Forms.GroupBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents grpPrizeDiv As System.Windows.Forms.GroupBox
    Friend WithEvents grpTelephone As System.Windows.Forms.GroupBox
    Friend WithEvents chkAnalysis7 As System.Windows.Forms.CheckBox
    Friend WithEvents lblTotalBalls As System.Windows.Forms.Label
    Friend WithEvents grpComputerGen As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' One ToolTip component serves every control on the form. Each control's text is set through
    ''' SetToolTip on this instance.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' This field and grpOrder, declared further down, are two distinct GroupBoxes whose names
    ''' differ by one letter. Check which one a change is meant for.
    ''' </summary>
    Friend WithEvents grlOrder As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With the default DropDownStyle of DropDown, Text can hold typed text that matches no item
    ''' while SelectedIndex stays -1. Where only a listed value is valid, read SelectedItem or
    ''' SelectedIndex rather than Text.
    ''' </summary>
    Friend WithEvents cboRed As System.Windows.Forms.ComboBox
    Friend WithEvents cboBlue As System.Windows.Forms.ComboBox
    Friend WithEvents cboTotal As System.Windows.Forms.ComboBox
    Friend WithEvents grpHistory As System.Windows.Forms.GroupBox
    Friend WithEvents cboGreen As System.Windows.Forms.ComboBox
    Friend WithEvents imgTips As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' There are 15 btnGroup buttons: btnGroup0 to btnGroup9, plus btnGroup10, btnGroup20,
    ''' btnGroup30, btnGroup40 and btnGroup50. Each has its own WithEvents field, so one handler can
    ''' serve several of them by listing them in a single Handles clause and telling them apart
    ''' through its sender argument.
    ''' </summary>
    Friend WithEvents btnGroup1 As System.Windows.Forms.Button
    Friend WithEvents btnGroup2 As System.Windows.Forms.Button
    Friend WithEvents btnGroup3 As System.Windows.Forms.Button
    Friend WithEvents btnGroup4 As System.Windows.Forms.Button
    Friend WithEvents btnGroup5 As System.Windows.Forms.Button
    Friend WithEvents btnGroup6 As System.Windows.Forms.Button
    Friend WithEvents btnGroup7 As System.Windows.Forms.Button
    Friend WithEvents btnGroup8 As System.Windows.Forms.Button
    Friend WithEvents btnGroup9 As System.Windows.Forms.Button
    Friend WithEvents btnGroup0 As System.Windows.Forms.Button
    Friend WithEvents btnClearBalls As System.Windows.Forms.Button
    Friend WithEvents grpCheck As System.Windows.Forms.GroupBox
    Friend WithEvents grpPassResult As System.Windows.Forms.GroupBox
    Friend WithEvents grpLink As System.Windows.Forms.GroupBox
    Friend WithEvents lblHomapage As System.Windows.Forms.Label
    Friend WithEvents lblNewsgroup As System.Windows.Forms.Label
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    ''' <summary>
    ''' A LinkLabel opens nothing by itself. A click only raises LinkClicked, and a handler for that
    ''' event has to start the browser or mail program. Setting LinkVisited there changes the link's
    ''' colour and nothing else.
    ''' </summary>
    Friend WithEvents lnkEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkHomepage As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' The numbers 1 to FULL = 49 hold 25 odd values (1, 3 up to 49) and 24 even values (2, 4 up to
    ''' 48). The two halves are not the same size, so any count or layout built on them must allow
    ''' for one extra odd number.
    ''' </summary>
    Friend WithEvents btnAllEven As System.Windows.Forms.Button
    Friend WithEvents btnAllOdd As System.Windows.Forms.Button
    Friend WithEvents grpButton As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' An On list and an Off list for the same style are meant to be read with the same index, so
    ''' both need the same number of images. If the On list held 10 images and the Off list 9, index
    ''' 9 would work in one and throw ArgumentOutOfRangeException in the other.
    ''' </summary>
    Friend WithEvents ImageStyle2On As System.Windows.Forms.ImageList
    Friend WithEvents ImageStyle2Off As System.Windows.Forms.ImageList
    Friend WithEvents grpGenResult As System.Windows.Forms.GroupBox
    Friend WithEvents grpCheckResult As System.Windows.Forms.GroupBox
    Friend WithEvents imgSmall As System.Windows.Forms.PictureBox
    Friend WithEvents imgLarge As System.Windows.Forms.PictureBox
    Friend WithEvents ImageStyle3Off As System.Windows.Forms.ImageList
    Friend WithEvents btnLast20Draws As System.Windows.Forms.Button
    Friend WithEvents grpUpdate As System.Windows.Forms.GroupBox
    Friend WithEvents btnLiveUpdate As System.Windows.Forms.Button
    Friend WithEvents grpGraph1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Six distinct numbers form 6 × 5 / 2 = 15 unordered pairs. The 49 numbers 1 to FULL form 49 ×
    ''' 48 / 2 = 1176 possible pairs, so a tally kept per pair needs room for that many entries.
    ''' </summary>
    Friend WithEvents btnTwoInSameDraw As System.Windows.Forms.Button
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread. Its handler can update controls
    ''' directly, but a slow handler freezes the whole form until it returns.
    ''' </summary>
    Friend WithEvents tmrButton As System.Windows.Forms.Timer
    ''' <summary>
    ''' The four ImageListButton lists carry the suffixes 24, 22, 20 and 18. Each is a separate
    ''' ImageList with its own ImageSize, so images taken from different lists can differ in size.
    ''' </summary>
    Friend WithEvents ImageListButton24 As System.Windows.Forms.ImageList
    Friend WithEvents ImageListButton22 As System.Windows.Forms.ImageList
    Friend WithEvents ImageListButton20 As System.Windows.Forms.ImageList
    Friend WithEvents ImageListButton18 As System.Windows.Forms.ImageList
    Friend WithEvents btnSameDrawNumber As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting a NumericUpDown Value outside its Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException. Clamp before assigning.
    ''' </summary>
    Friend WithEvents nudCountTotal As System.Windows.Forms.NumericUpDown
    Friend WithEvents lnkNewsgroup2 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Assigning Value from code raises ValueChanged just as the arrows do. No event fires when the
    ''' new value equals the old one. A handler that writes back into its own control's Value
    ''' re-enters itself only when the written value differs.
    ''' </summary>
    Friend WithEvents nudPassResult As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnClearTotalBalls As System.Windows.Forms.Button
    Friend WithEvents grpSort As System.Windows.Forms.GroupBox
    Friend WithEvents grpFilter As System.Windows.Forms.GroupBox
    Friend WithEvents grpRefrence As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CShort on a Decimal rounds halves to the nearest even number: CShort(2.5D) gives 2 and
    ''' CShort(3.5D) gives 4. This matters only when a NumericUpDown allows DecimalPlaces above
    ''' zero. Whole values convert exactly within the Short range.
    ''' </summary>
    Friend WithEvents nudPassDigit As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPassYear As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Text written to a RichTextBox keeps the formatting at the insertion point. Colouring one
    ''' line means selecting that span before setting SelectionColor.
    ''' </summary>
    Friend WithEvents rtbPassResult As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Assigning Text replaces all the content and drops every colour applied through
    ''' SelectionColor. To keep earlier colouring, add new lines with AppendText instead. Clear
    ''' removes the text and its formatting together.
    ''' </summary>
    Friend WithEvents rtbTotal As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Among 1 to FULL = 49, n Mod 10 gives 0 for four numbers (10, 20, 30, 40) and each digit 1 to
    ''' 9 for five numbers, for example 1, 11, 21, 31 and 41. That is 4 + 9 × 5 = 49, so the ten
    ''' last-digit groups are not all the same size.
    ''' </summary>
    Friend WithEvents btnSameLastDigit As System.Windows.Forms.Button
    Friend WithEvents btnFilterSetting As System.Windows.Forms.Button
    ''' <summary>
    ''' At TICKETSPERPAGE = 1000, n tickets fill (n + 999) \ 1000 pages. For example, 2,500 tickets
    ''' give (2500 + 999) \ 1000 = 3 pages, with 500 on the last. Zero tickets give zero pages, so
    ''' page navigation has to allow for an empty set.
    ''' </summary>
    Friend WithEvents btnNextPage As System.Windows.Forms.Button
    Friend WithEvents btnPreviousPage As System.Windows.Forms.Button
    Friend WithEvents btnNone As System.Windows.Forms.Button
    Friend WithEvents btnGroup10 As System.Windows.Forms.Button
    Friend WithEvents btnGroup20 As System.Windows.Forms.Button
    Friend WithEvents btnGroup30 As System.Windows.Forms.Button
    Friend WithEvents btnGroup40 As System.Windows.Forms.Button
    Friend WithEvents btnGroup50 As System.Windows.Forms.Button
    Friend WithEvents lblPage As System.Windows.Forms.Label
    Friend WithEvents chkShowUpdateStatus As System.Windows.Forms.CheckBox
    Friend WithEvents btnNextCheckPage As System.Windows.Forms.Button
    Friend WithEvents btnPreviousCheckPage As System.Windows.Forms.Button
    Friend WithEvents lblCheckPage As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents picCalculator As System.Windows.Forms.PictureBox
    Friend WithEvents lblDraw As System.Windows.Forms.Label
    Friend WithEvents txtHistory As System.Windows.Forms.TextBox
    Friend WithEvents txtHotline As System.Windows.Forms.TextBox
    Friend WithEvents txtWinPrize As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The start and end combos are independent controls, and nothing in them keeps the start
    ''' before the end. Any rule that the start year or draw must not come after the end has to be
    ''' checked in code before the range is used.
    ''' </summary>
    Friend WithEvents cboStartYear As System.Windows.Forms.ComboBox
    Friend WithEvents cboEndYear As System.Windows.Forms.ComboBox
    Friend WithEvents lblCheckPeriod As System.Windows.Forms.Label
    ''' <summary>
    ''' The start and end draw combos are separate lists too. Clearing or refilling one leaves the
    ''' other's selection untouched.
    ''' </summary>
    Friend WithEvents cboStartDraw As System.Windows.Forms.ComboBox
    Friend WithEvents cboEndDraw As System.Windows.Forms.ComboBox
    Friend WithEvents grpNews As System.Windows.Forms.GroupBox
    Friend WithEvents lblNews As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the same kind of UI-thread timer as tmrButton. Stopping it from any event handler on
    ''' the form takes effect before the next Tick.
    ''' </summary>
    Friend WithEvents tmrNews As System.Windows.Forms.Timer
    Friend WithEvents chkFilter As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Text here is free text. Short.TryParse returns False and leaves 0 for empty input,
    ''' non-digits or values beyond 32767 such as "40000", so check its result before using a typed
    ''' page number.
    ''' </summary>
    Friend WithEvents txtPage As System.Windows.Forms.TextBox
    Friend WithEvents btnPageMax As System.Windows.Forms.Button
    Friend WithEvents btnPageMin As System.Windows.Forms.Button
    Friend WithEvents btnCheckPageMin As System.Windows.Forms.Button
    Friend WithEvents btnCheckPageMax As System.Windows.Forms.Button
    ''' <summary>
    ''' Minimum and Maximum also bound what the user types. A typed value beyond them is clamped to
    ''' the nearest limit when the control validates its text, not rejected.
    ''' </summary>
    Friend WithEvents nudCompGenNoRepeat As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' With AutoCheck on, which is the default, RadioButtons clear each other only within the same
    ''' parent container. Buttons placed in different group boxes behave as separate sets.
    ''' </summary>
    Friend WithEvents optPrize As System.Windows.Forms.RadioButton
    Friend WithEvents lblTo As System.Windows.Forms.Label
    ''' <summary>
    ''' Switching between RadioButtons raises CheckedChanged twice: once on the button being cleared
    ''' and once on the button being set. A handler shared by a set should act only when its
    ''' sender's Checked is True.
    ''' </summary>
    Friend WithEvents optSort As System.Windows.Forms.RadioButton
    Friend WithEvents optOrder As System.Windows.Forms.RadioButton
    Friend WithEvents ImageListStatus As System.Windows.Forms.ImageList
    Friend WithEvents lblTicketPrize As System.Windows.Forms.Label
    Friend WithEvents lblTicketPrizeValue As System.Windows.Forms.Label
    Friend WithEvents lblTicketPrize1st As System.Windows.Forms.Label
    Friend WithEvents lblTicketPrize1stValue As System.Windows.Forms.Label
    Friend WithEvents lblTicketPrize2ndValue As System.Windows.Forms.Label
    Friend WithEvents lblTicketPrize2nd As System.Windows.Forms.Label
    Friend WithEvents lblTicketPrize3rd As System.Windows.Forms.Label
    Friend WithEvents lblTicketPrize3rdValue As System.Windows.Forms.Label
    Friend WithEvents grpLastDraw As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Seven last-draw picture boxes are declared, imgLastDraw1 to imgLastDraw7, one more than the
    ''' six numbers of a ticket. Code that fills them by index has to cover all seven.
    ''' </summary>
    Friend WithEvents imgLastDraw1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgLastDraw2 As System.Windows.Forms.PictureBox
    Friend WithEvents imgLastDraw3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgLastDraw4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgLastDraw5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgLastDraw6 As System.Windows.Forms.PictureBox
    Friend WithEvents imgLastDraw7 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageListSmall As System.Windows.Forms.ImageList
    Friend WithEvents btnAllRed As System.Windows.Forms.Button
    Friend WithEvents btnAllGreen As System.Windows.Forms.Button
    Friend WithEvents btnAllBlue As System.Windows.Forms.Button
    Friend WithEvents optShowWinLose As System.Windows.Forms.RadioButton
    Friend WithEvents optWinTickets As System.Windows.Forms.RadioButton
    Friend WithEvents optLoseTickets As System.Windows.Forms.RadioButton
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblHistory As System.Windows.Forms.Label
    Friend WithEvents lblWinPrize As System.Windows.Forms.Label
    Friend WithEvents lblHotline As System.Windows.Forms.Label
    Friend WithEvents lblPrizeDiv As System.Windows.Forms.Label
    Friend WithEvents rtbCheckResult As System.Windows.Forms.RichTextBox
    Friend WithEvents btnOpposite As System.Windows.Forms.Button
    Friend WithEvents grpPeriod As System.Windows.Forms.GroupBox
    Friend WithEvents opt36_49 As System.Windows.Forms.RadioButton
    Friend WithEvents opt49Only As System.Windows.Forms.RadioButton
    Friend WithEvents ImageStyle4On As System.Windows.Forms.ImageList
    Friend WithEvents ImageStyle4Off As System.Windows.Forms.ImageList
    Friend WithEvents chkPassColor As System.Windows.Forms.CheckBox
    Friend WithEvents chkColorWinTickets As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Six distinct numbers from 1 to 49 add up to between 1 + 2 + … + 6 = 21 and 44 + 45 + … + 49
    ''' = 279. Seven add up to between 28 and 43 + 44 + … + 49 = 322. Both ranges are far below the
    ''' Short limit.
    ''' </summary>
    Friend WithEvents optSum6 As System.Windows.Forms.RadioButton
    Friend WithEvents optSum7 As System.Windows.Forms.RadioButton
    Friend WithEvents grpSum As System.Windows.Forms.GroupBox
    Friend WithEvents grpOrder As System.Windows.Forms.GroupBox
    Friend WithEvents optOther As System.Windows.Forms.RadioButton
    Friend WithEvents nudCompGenNoLast As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLast As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkAnalysis8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnalysis0 As System.Windows.Forms.CheckBox
    Friend WithEvents btnSeperateGraph As System.Windows.Forms.Button
    Friend WithEvents nudManyCheck As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudLastSomething As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Despite the btn prefix, btnOneYear and btnLastSomething are RadioButtons. Which one is
    ''' chosen is read from Checked, and their CheckedChanged fires twice per switch, like the opt
    ''' buttons.
    ''' </summary>
    Friend WithEvents btnOneYear As System.Windows.Forms.RadioButton
    Friend WithEvents btnLastSomething As System.Windows.Forms.RadioButton
    Friend WithEvents chkSmartColor As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowSum As System.Windows.Forms.CheckBox
    Friend WithEvents btnSameWeekday As System.Windows.Forms.Button
    Friend WithEvents nudPassWeekdayYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPassWeekday As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkShowOther As System.Windows.Forms.CheckBox
    Friend WithEvents rtbResult As System.Windows.Forms.RichTextBox
    Friend WithEvents ImageList12Animals As System.Windows.Forms.ImageList
    Friend WithEvents img12Animals As System.Windows.Forms.PictureBox
    Friend WithEvents grpAnalysisSpecialResult As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The lblAnalysisSpecial labels also run from 1 to 49, declared in blocks out of numeric order
    ''' with 1 coming last. Match a label to its number by suffix.
    ''' </summary>
    Friend WithEvents lblAnalysisSpecial47 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial48 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial49 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial46 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial38 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial39 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial40 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial41 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial42 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial43 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial44 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial45 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial37 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial29 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial30 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial31 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial32 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial33 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial34 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial35 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial36 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial28 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial20 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial21 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial22 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial23 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial24 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial25 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial26 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial27 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial19 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial11 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial12 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial13 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial14 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial15 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial16 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial17 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial18 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial10 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial2 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial3 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial4 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial5 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial6 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial7 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial8 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial9 As System.Windows.Forms.Label
    Friend WithEvents lblAnalysisSpecial1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The imgAnalysisSpecial picture boxes are declared in the same scattered order as
    ''' imgAnalysis, starting from 49. A number's box is found by its suffix.
    ''' </summary>
    Friend WithEvents imgAnalysisSpecial49 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial48 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial46 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial47 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial44 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial43 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial45 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial41 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial40 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial42 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial39 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial37 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial38 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial17 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial16 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial18 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial14 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial13 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial15 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial12 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial10 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial11 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial35 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial34 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial36 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial32 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial31 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial33 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial30 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial28 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial29 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial26 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial25 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial27 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial23 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial22 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial24 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial21 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial19 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial20 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial8 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial7 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial9 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial5 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial4 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial6 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial3 As System.Windows.Forms.PictureBox
    Friend WithEvents imgAnalysisSpecial2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Closing the form raises FormClosing, where setting e.Cancel to True keeps it open.
    ''' Application.Exit raises FormClosing for each open form as well, so clean-up placed there
    ''' runs on either path.
    ''' </summary>
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    ''' <summary>
    ''' Click handlers run on the UI thread. While a long loop runs on that thread, clicks on the
    ''' cancel and pause buttons wait in the message queue until the loop returns or lets messages
    ''' through. A flag set by these buttons is seen only after that point.
    ''' </summary>
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdPause As System.Windows.Forms.Button
    Friend WithEvents grpExit As System.Windows.Forms.GroupBox
    Friend WithEvents grpDonation As System.Windows.Forms.GroupBox
    Friend WithEvents chkAnalysis11 As System.Windows.Forms.CheckBox
    Friend WithEvents lnkNewsgroup1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblBlog As System.Windows.Forms.Label
#End Region

#Region "Shared declarations"
    'Declarations
    Public Const LASTRELEASE As String = "2025/12/4"
    ''' <summary>
    ''' The cmd and cmdPass year buttons are declared only for 1976 through 2040. A year held in one
    ''' of these constants has a matching button only inside that span.
    ''' </summary>
    Public Const RECENTYEAR As Short = 2026
    ''' <summary>
    ''' Both of these start years are Short values inside the 1976 to 2040 button span.
    ''' </summary>
    Public Const SEPARATESTARTYEAR As Short = 2024
    ''' <summary>
    ''' LAST156STARTYEAR has the same value as SEPARATESTARTYEAR but is a separate constant, so
    ''' either can change without the other. A span from it to RECENTYEAR inclusive covers 2026 -
    ''' 2024 + 1 = 3 years.
    ''' </summary>
    Public Const LAST156STARTYEAR As Short = 2024
    ''' <summary>
    ''' Each per-number control family declares exactly 49 members, numbered 1 to 49: chkBall,
    ''' imgBall, lblTotal, imgAnalysis, lblAnalysis, imgAnalysisSpecial and lblAnalysisSpecial. This
    ''' matches FULL. Raising FULL without adding controls leaves the higher numbers with no control
    ''' of their own.
    ''' </summary>
    Public Const FULL As Byte = 49
    ''' <summary>
    ''' The three colour maximums add up to 17 + 16 + 16 = 49, the value of FULL. Changing one of
    ''' them without the others breaks that equality.
    ''' </summary>
    Public Const MAXRED As Byte = 17
    ''' <summary>
    ''' MAXGREEN and MAXBLUE are Byte constants, like MAXRED and FULL. In VB, an operator applied to
    ''' two Byte operands yields a Byte, so an expression such as FULL * FULL = 2401 overflows.
    ''' Widen one operand to Integer first, as in CInt(FULL) * FULL.
    ''' </summary>
    Public Const MAXGREEN As Byte = 16
    Public Const MAXBLUE As Byte = 16
    ''' <summary>
    ''' A full set of 13,983,816 six-number tickets (the ways to choose 6 of FULL = 49) needs 13,984
    ''' pages at 1000 per page. That fits the Short page counters below. At fewer than 427 tickets
    ''' per page, the same set would need more than the Short maximum of 32767 pages.
    ''' </summary>
    Private Const TICKETSPERPAGE As Integer = 1000 ' \R 6000000 / 6000
    ''' <summary>
    ''' DateTime is a value type whose default is DateTime.MinValue. An elapsed time measured from
    ''' this field before it is set spans almost two thousand years.
    ''' </summary>
    Private startTime As DateTime


    'Generation

    Private titleResultGen As String

    'PassResult
    Public numberDraw As Short

    'Check
    ''' <summary>
    ''' The 13,983,816 combinations of 6 from 49 would also fit an Integer. Long leaves room for
    ''' running totals past 2,147,483,647.
    ''' </summary>
    Private TotalTickets As Long
    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string. Concatenating it with &amp; treats
    ''' Nothing as empty, but calling a member such as Length on it throws NullReferenceException
    ''' until it is assigned.
    ''' </summary>
    Private tempString As String

    'Abort

    'Date

    'Update

    'Banker
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal. Filling one of these Short fields from a nud control
    ''' therefore takes a narrowing conversion, which fails outside -32768 to 32767.
    ''' </summary>
    Private currentPassYear As Short
    ''' <summary>
    ''' A numeric field starts at 0, so a value read before the first assignment cannot be told
    ''' apart from a genuine 0. Assign it before any code relies on it.
    ''' </summary>
    Private currentPassDigit As Short

    'Same Weekday
    Private currentPassWeekdayYear As Short
    ''' <summary>
    ''' DayOfWeek numbers Sunday as 0 and Saturday as 6. VB's Weekday function numbers Sunday as 1
    ''' and Saturday as 7 by default. Values taken from the two differ by one, so keep to one scheme
    ''' when storing and comparing here.
    ''' </summary>
    Private currentPassWeekday As Short
    ''' <summary>
    ''' Like the other Pass fields, this is a Short. Filling it from a NumericUpDown goes through
    ''' the Decimal-to-Short narrowing described above.
    ''' </summary>
    Private currentPassResult As Short

    'Check Winning
    Private lastestRecords As String
    'Check Result
    Private titleResultCheck As String

    'Statistic
    Private maxSep As Short
    'Default value
    Public programPath As String
    ''' <summary>
    ''' This is a Short like the lower prize tiers, so it is limited to 32767.
    ''' </summary>
    Public chargeForTicket As Short
    ''' <summary>
    ''' The prize fields are Long, but chargeForTicket is Short. Short × Long widens to Long, so
    ''' chargeForTicket × TotalTickets is computed as a Long. Short × Short stays Short and throws
    ''' OverflowException once the product passes 32767; for example, 10 × 3277 = 32770 overflows.
    ''' </summary>
    Public firstPrize As Long
    Public secondPrize As Long
    Public thirdPrize As Long
    ''' <summary>
    ''' This is a Long like TotalTickets, so copying TotalTickets into it never narrows. Both start
    ''' at 0.
    ''' </summary>
    Private lastCount As Long
    ''' <summary>
    ''' As a Short, a count of seconds held here tops out at 32767 seconds. That is about 546
    ''' minutes, or 9 hours 6 minutes. A longer span overflows on assignment.
    ''' </summary>
    Private lastCalculateSec As Short 'For temp
    ''' <summary>
    ''' Inside frmMark6, the bare name time refers to this Long field. It starts at 0 and keeps its
    ''' value between calls because it is a field, not a local.
    ''' </summary>
    Private time As Long
    ''' <summary>
    ''' Like startTime, this holds DateTime.MinValue until it is first assigned.
    ''' </summary>
    Private statusHi As DateTime
    ''' <summary>
    ''' An Integer field starting at 0. It keeps its count for the life of the form instance and is
    ''' not shared with other instances.
    ''' </summary>
    Private chatCount As Integer
    ''' <summary>
    ''' ImageList is a reference type. The list assigned here is shared with its source, not copied,
    ''' so changing its images changes the source list as well.
    ''' </summary>
    Public imageButtonOn As ImageList
    ''' <summary>
    ''' Same sharing as imageButtonOn. Keep the On and Off lists aligned image for image if they are
    ''' used as a pair.
    ''' </summary>
    Public imageButtonOff As ImageList

    'Analysis

    'Animation
    Private animationButtonCount As Short
    ''' <summary>
    ''' Both animation fields are Shorts that start at 0. They keep their values between timer ticks
    ''' because they are fields, so a sequence stepped by tmrButton can resume where the previous
    ''' tick left it.
    ''' </summary>
    Private animationButtonSelect As Short

    'Proxy set

    'Filter

    ''' <summary>
    ''' Being Shared, this field has one value for the whole process, not one per form. Every
    ''' frmMark6 instance reads and writes the same reference.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmMark6
    ''' <summary>
    ''' Also Shared, so the flag is seen by all frmMark6 instances at once.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
#End Region

End Class
