' Handles the analysis option controls, the past-draw lookup and the download of the repeat data
' file, all on the main form. Each analysis checkbox and both range radio buttons lead to
' nextDrawAnalysis, so changing an option recomputes the shown analysis; unchecking chkAnalysis1
' instead disables the option groups and resets the 49 main and 49 special number displays. The
' year and draw combos share ResultPassArray and numberDraw with loadpass. Picking a year reloads
' both and rebuilds the draw list with the newest draw first, and picking a draw reads the row
' whose number equals the draw number. liveUpdateRepeat downloads Repeat.dat and replaces the
' local copy only when the remote stamp on line six is larger.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Net
Imports System.IO
Imports System.Text

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region "頻率分析"
    ''' <summary>
    ''' Checking re-enables the option groups and reruns the analysis. Unchecking disables
    ''' them and puts every number, main and special, back to a fixed image with no border and an
    ''' empty label.
    ''' </summary>
    Private Sub chkAnalysis1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis1.CheckedChanged
        ' Checking re-enables the groups first, so nextDrawAnalysis runs with the believe and
        ' period options usable again.
        If chkAnalysis1.Checked Then
            grpBelieve.Enabled = True
            grpPeriod.Enabled = True
            Call nextDrawAnalysis()
        Else
            ' Disabling both groups comes before the reset, so the period and believe options
            ' can't be changed while the displays are cleared.
            grpBelieve.Enabled = False
            grpPeriod.Enabled = False

            ' Puts both result group captions back to their fixed default text, replacing any
            ' caption the analysis may have set.
            grpAnalysisResult.Text = "頭獎分析結果"
            grpAnalysisSpecialResult.Text = "特別號碼分析結果"

            ' Each main number gets a fixed image from position 0, 1 or 2 of ImageListOrange,
            ' always the same position for the same number. The border is removed and the label
            ' emptied, so nothing from the last analysis stays visible. To change the resting look
            ' of one number, edit its image index here and the matching special entry below.
            imgAnalysis1.Image = ImageListOrange.Images.Item(0)
            imgAnalysis1.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis1.Text = ""
            imgAnalysis2.Image = ImageListOrange.Images.Item(2)
            imgAnalysis2.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis2.Text = ""
            imgAnalysis3.Image = ImageListOrange.Images.Item(1)
            imgAnalysis3.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis3.Text = ""
            imgAnalysis4.Image = ImageListOrange.Images.Item(0)
            imgAnalysis4.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis4.Text = ""
            imgAnalysis5.Image = ImageListOrange.Images.Item(2)
            imgAnalysis5.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis5.Text = ""
            imgAnalysis6.Image = ImageListOrange.Images.Item(1)
            imgAnalysis6.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis6.Text = ""
            imgAnalysis7.Image = ImageListOrange.Images.Item(0)
            imgAnalysis7.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis7.Text = ""
            imgAnalysis8.Image = ImageListOrange.Images.Item(2)
            imgAnalysis8.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis8.Text = ""
            imgAnalysis9.Image = ImageListOrange.Images.Item(1)
            imgAnalysis9.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis9.Text = ""
            imgAnalysis10.Image = ImageListOrange.Images.Item(1)
            imgAnalysis10.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis10.Text = ""
            imgAnalysis11.Image = ImageListOrange.Images.Item(0)
            imgAnalysis11.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis11.Text = ""
            imgAnalysis12.Image = ImageListOrange.Images.Item(2)
            imgAnalysis12.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis12.Text = ""
            imgAnalysis13.Image = ImageListOrange.Images.Item(1)
            imgAnalysis13.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis13.Text = ""
            imgAnalysis14.Image = ImageListOrange.Images.Item(0)
            imgAnalysis14.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis14.Text = ""
            imgAnalysis15.Image = ImageListOrange.Images.Item(2)
            imgAnalysis15.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis15.Text = ""
            imgAnalysis16.Image = ImageListOrange.Images.Item(1)
            imgAnalysis16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis16.Text = ""
            imgAnalysis17.Image = ImageListOrange.Images.Item(0)
            imgAnalysis17.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis17.Text = ""
            imgAnalysis18.Image = ImageListOrange.Images.Item(2)
            imgAnalysis18.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis18.Text = ""
            imgAnalysis19.Image = ImageListOrange.Images.Item(2)
            imgAnalysis19.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis19.Text = ""
            imgAnalysis20.Image = ImageListOrange.Images.Item(1)
            imgAnalysis20.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis20.Text = ""
            imgAnalysis21.Image = ImageListOrange.Images.Item(0)
            imgAnalysis21.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis21.Text = ""
            imgAnalysis22.Image = ImageListOrange.Images.Item(2)
            imgAnalysis22.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis22.Text = ""
            imgAnalysis23.Image = ImageListOrange.Images.Item(1)
            imgAnalysis23.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis23.Text = ""
            imgAnalysis24.Image = ImageListOrange.Images.Item(0)
            imgAnalysis24.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis24.Text = ""
            imgAnalysis25.Image = ImageListOrange.Images.Item(2)
            imgAnalysis25.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis25.Text = ""
            imgAnalysis26.Image = ImageListOrange.Images.Item(1)
            imgAnalysis26.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis26.Text = ""
            imgAnalysis27.Image = ImageListOrange.Images.Item(0)
            imgAnalysis27.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis27.Text = ""
            imgAnalysis28.Image = ImageListOrange.Images.Item(0)
            imgAnalysis28.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis28.Text = ""
            imgAnalysis29.Image = ImageListOrange.Images.Item(2)
            imgAnalysis29.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis29.Text = ""
            imgAnalysis30.Image = ImageListOrange.Images.Item(1)
            imgAnalysis30.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis30.Text = ""
            imgAnalysis31.Image = ImageListOrange.Images.Item(0)
            imgAnalysis31.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis31.Text = ""
            imgAnalysis32.Image = ImageListOrange.Images.Item(2)
            imgAnalysis32.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis32.Text = ""
            imgAnalysis33.Image = ImageListOrange.Images.Item(1)
            imgAnalysis33.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis33.Text = ""
            imgAnalysis34.Image = ImageListOrange.Images.Item(0)
            imgAnalysis34.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis34.Text = ""
            imgAnalysis35.Image = ImageListOrange.Images.Item(2)
            imgAnalysis35.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis35.Text = ""
            imgAnalysis36.Image = ImageListOrange.Images.Item(1)
            imgAnalysis36.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis36.Text = ""
            imgAnalysis37.Image = ImageListOrange.Images.Item(1)
            imgAnalysis37.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis37.Text = ""
            imgAnalysis38.Image = ImageListOrange.Images.Item(0)
            imgAnalysis38.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis38.Text = ""
            imgAnalysis39.Image = ImageListOrange.Images.Item(2)
            imgAnalysis39.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis39.Text = ""
            imgAnalysis40.Image = ImageListOrange.Images.Item(1)
            imgAnalysis40.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis40.Text = ""
            imgAnalysis41.Image = ImageListOrange.Images.Item(0)
            imgAnalysis41.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis41.Text = ""
            imgAnalysis42.Image = ImageListOrange.Images.Item(2)
            imgAnalysis42.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis42.Text = ""
            imgAnalysis43.Image = ImageListOrange.Images.Item(1)
            imgAnalysis43.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis43.Text = ""
            imgAnalysis44.Image = ImageListOrange.Images.Item(0)
            imgAnalysis44.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis44.Text = ""
            imgAnalysis45.Image = ImageListOrange.Images.Item(2)
            imgAnalysis45.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis45.Text = ""
            imgAnalysis46.Image = ImageListOrange.Images.Item(2)
            imgAnalysis46.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis46.Text = ""
            imgAnalysis47.Image = ImageListOrange.Images.Item(1)
            imgAnalysis47.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis47.Text = ""
            imgAnalysis48.Image = ImageListOrange.Images.Item(0)
            imgAnalysis48.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis48.Text = ""
            imgAnalysis49.Image = ImageListOrange.Images.Item(2)
            imgAnalysis49.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysis49.Text = ""

            ' The 49 special-number displays are reset the same way, and each uses the same image
            ' index as the main display with the same number.
            imgAnalysisSpecial1.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial1.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial1.Text = ""
            imgAnalysisSpecial2.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial2.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial2.Text = ""
            imgAnalysisSpecial3.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial3.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial3.Text = ""
            imgAnalysisSpecial4.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial4.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial4.Text = ""
            imgAnalysisSpecial5.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial5.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial5.Text = ""
            imgAnalysisSpecial6.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial6.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial6.Text = ""
            imgAnalysisSpecial7.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial7.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial7.Text = ""
            imgAnalysisSpecial8.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial8.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial8.Text = ""
            imgAnalysisSpecial9.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial9.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial9.Text = ""
            imgAnalysisSpecial10.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial10.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial10.Text = ""
            imgAnalysisSpecial11.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial11.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial11.Text = ""
            imgAnalysisSpecial12.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial12.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial12.Text = ""
            imgAnalysisSpecial13.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial13.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial13.Text = ""
            imgAnalysisSpecial14.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial14.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial14.Text = ""
            imgAnalysisSpecial15.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial15.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial15.Text = ""
            imgAnalysisSpecial16.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial16.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial16.Text = ""
            imgAnalysisSpecial17.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial17.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial17.Text = ""
            imgAnalysisSpecial18.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial18.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial18.Text = ""
            imgAnalysisSpecial19.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial19.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial19.Text = ""
            imgAnalysisSpecial20.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial20.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial20.Text = ""
            imgAnalysisSpecial21.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial21.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial21.Text = ""
            imgAnalysisSpecial22.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial22.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial22.Text = ""
            imgAnalysisSpecial23.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial23.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial23.Text = ""
            imgAnalysisSpecial24.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial24.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial24.Text = ""
            imgAnalysisSpecial25.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial25.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial25.Text = ""
            imgAnalysisSpecial26.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial26.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial26.Text = ""
            imgAnalysisSpecial27.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial27.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial27.Text = ""
            imgAnalysisSpecial28.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial28.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial28.Text = ""
            imgAnalysisSpecial29.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial29.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial29.Text = ""
            imgAnalysisSpecial30.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial30.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial30.Text = ""
            imgAnalysisSpecial31.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial31.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial31.Text = ""
            imgAnalysisSpecial32.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial32.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial32.Text = ""
            imgAnalysisSpecial33.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial33.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial33.Text = ""
            imgAnalysisSpecial34.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial34.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial34.Text = ""
            imgAnalysisSpecial35.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial35.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial35.Text = ""
            imgAnalysisSpecial36.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial36.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial36.Text = ""
            imgAnalysisSpecial37.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial37.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial37.Text = ""
            imgAnalysisSpecial38.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial38.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial38.Text = ""
            imgAnalysisSpecial39.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial39.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial39.Text = ""
            imgAnalysisSpecial40.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial40.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial40.Text = ""
            imgAnalysisSpecial41.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial41.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial41.Text = ""
            imgAnalysisSpecial42.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial42.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial42.Text = ""
            imgAnalysisSpecial43.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial43.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial43.Text = ""
            imgAnalysisSpecial44.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial44.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial44.Text = ""
            imgAnalysisSpecial45.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial45.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial45.Text = ""
            imgAnalysisSpecial46.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial46.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial46.Text = ""
            imgAnalysisSpecial47.Image = ImageListOrange.Images.Item(1)
            imgAnalysisSpecial47.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial47.Text = ""
            imgAnalysisSpecial48.Image = ImageListOrange.Images.Item(0)
            imgAnalysisSpecial48.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial48.Text = ""
            imgAnalysisSpecial49.Image = ImageListOrange.Images.Item(2)
            imgAnalysisSpecial49.BorderStyle = System.Windows.Forms.BorderStyle.None
            lblAnalysisSpecial49.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Fires on both check and uncheck, so either direction reruns the full analysis with the new
    ''' set of options.
    ''' </summary>
    Private Sub chkAnalysis0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis0.CheckedChanged

        Call nextDrawAnalysis()

    End Sub

    ''' <summary>
    ''' Like the other option checkboxes, any change reruns nextDrawAnalysis with no check of the
    ''' new state.
    ''' </summary>
    Private Sub chkAnalysis2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis2.CheckedChanged
        Call nextDrawAnalysis()
    End Sub

    Private Sub chkAnalysis3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis3.CheckedChanged

        Call nextDrawAnalysis()

    End Sub

    Private Sub chkAnalysis4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis4.CheckedChanged

        Call nextDrawAnalysis()

    End Sub

    Private Sub chkAnalysis5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis5.CheckedChanged

        Call nextDrawAnalysis()

    End Sub

    Private Sub chkAnalysis6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis6.CheckedChanged

        Call nextDrawAnalysis()

    End Sub

    Private Sub chkAnalysis7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis7.CheckedChanged

        Call nextDrawAnalysis()

    End Sub

    Private Sub chkAnalysis8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis8.CheckedChanged

        Call nextDrawAnalysis()


    End Sub


    ''' <summary>
    ''' Same pattern: the analysis reads every option itself, so the handler only has to trigger a
    ''' rerun.
    ''' </summary>
    Private Sub chkAnalysis10_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis10.CheckedChanged


        Call nextDrawAnalysis()

    End Sub

    Private Sub chkAnalysis11_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAnalysis11.CheckedChanged

        Call nextDrawAnalysis()


    End Sub

    ''' <summary>
    ''' Radio buttons raise CheckedChanged on the button being cleared as well as on the one being
    ''' set, so one switch fires this handler and opt49Only's.
    ''' </summary>
    Private Sub opt36_49_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt36_49.CheckedChanged

        ' Only the newly checked button reruns the analysis, so one switch between the ranges
        ' computes it once instead of twice.
        If opt36_49.Checked = True Then
            Call nextDrawAnalysis()
        End If

    End Sub

    ''' <summary>
    ''' Mirrors opt36_49. Without the Checked test, the button being cleared would start a second,
    ''' redundant analysis.
    ''' </summary>
    Private Sub opt49Only_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt49Only.CheckedChanged

        If opt49Only.Checked = True Then
            Call nextDrawAnalysis()
        End If

    End Sub
#End Region


#Region "檢討上期攪珠號碼 "
    ''' <summary>
    ''' Rebuilds the draw combo for the chosen year. The first item is always kept, and this handler
    ''' ends by selecting it, so the result boxes never keep a draw from the previous year.
    ''' </summary>
    Private Sub cboCheckYear_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboCheckYear.SelectedIndexChanged


        ' For the placeholder year, the draw combo is disabled and all seven result boxes are
        ' cleared. Because the combo is disabled, it can't take focus, which stops its Enter
        ' handler from parsing a non-year item.
        If cboCheckYear.SelectedItem = "未選年份" Then
            cboCheckDraw.Enabled = False
            txtResult1.Text = ""
            txtResult2.Text = ""
            txtResult3.Text = ""
            txtResult4.Text = ""
            txtResult5.Text = ""
            txtResult6.Text = ""
            txtResult7.Text = ""

            cboCheckYear.Focus()

        Else
            ' Short counters: intCheckDraw3 holds the number of draw items after the first, and
            ' intCheckDraw4 is the index being removed.
            Dim intCheckDraw1 As Short
            Dim intCheckDraw3 As Short
            Dim intCheckDraw4 As Short

            ' Count minus one leaves out index 0, the item the removal loop must keep.
            intCheckDraw3 = cboCheckDraw.Items.Count - 1

            ' Removes from the end backwards so the indices still to be removed stay valid. With 4
            ' items, n is 3 and the loop removes index 3, then 2, then 1, leaving only index 0.
            For intCheckDraw1 = 1 To intCheckDraw3

                intCheckDraw4 = intCheckDraw3 - intCheckDraw1 + 1
                cboCheckDraw.Items.RemoveAt(intCheckDraw4)
            Next

            ' The first four characters of the year item are parsed with CShort, so every item
            ' other than the placeholder must start with four digits, or CShort raises
            ' InvalidCastException. Data is loaded only for years from the lower bound up to
            ' RECENTYEAR.
            If CShort(Mid(CStr(cboCheckYear.SelectedItem), 1, 4)) >= 1976 And CShort(Mid(CStr(cboCheckYear.SelectedItem), 1, 4)) <= RECENTYEAR Then
                ' loadpass fills ResultPassArray for that year, with one row per draw and the
                ' numbers in columns 1 to 7, and sets numberDraw to the count of draws. Both are
                ' read by the two draw handlers below.
                loadpass(CShort(Mid(CStr(cboCheckYear.SelectedItem), 1, 4)), ResultPassArray, numberDraw, "SORT")
            End If

            ' If numberDraw is zero, no draw items are added and the combo holds only the kept
            ' first item.
            If numberDraw > 0 Then
                For intCheckDraw1 = 1 To numberDraw
                    ' Every insert goes to index 1 and pushes the earlier ones down, so the list
                    ' ends up newest first. For numberDraw = 3 the list becomes [first, draw 3,
                    ' draw 2, draw 1], which is the order cboCheckdraw_SelectedIndexChanged relies
                    ' on when it maps an index to a row.
                    cboCheckDraw.Items.Insert(1, "第" & intCheckDraw1 & "期")
                Next intCheckDraw1
            End If

            ' Enabled only after the list is rebuilt. The no-result message in the draw handler is
            ' shown only while this combo is enabled.
            cboCheckDraw.Enabled = True

        End If

        ' Runs for both branches. When the index actually changes, this raises
        ' cboCheckdraw_SelectedIndexChanged, which clears the result boxes for the first item.
        cboCheckDraw.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Each time the draw combo gains focus, the data for the two years named below is reloaded and
    ''' draws added since the list was built are appended, keeping the newest-first order.
    ''' </summary>
    Private Sub cboCheckDraw_enter(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboCheckDraw.Enter


        Dim intCheckDraw1 As Short
        Dim intCheckDraw2 As Short

        ' The number of draws already listed, leaving out the kept first item.
        intCheckDraw1 = cboCheckDraw.Items.Count - 1

        ' Only the two years listed here are reloaded. For any other year, numberDraw keeps the
        ' value from the last load, so the loop below usually adds nothing.
        Select Case CShort(Mid(CStr(cboCheckYear.SelectedItem), 1, 4))


            Case 2025

                Call loadpass(2025, ResultPassArray, numberDraw, "SORT")
            Case 2026
                Call loadpass(2026, ResultPassArray, numberDraw, "SORT")

        End Select

        ' Adds only the draws past the ones already listed, each at index 1. With 3 draws listed
        ' and a reload giving 5, draw 4 and then draw 5 are inserted, giving [first, 5, 4, 3, 2,
        ' 1]. If numberDraw is not larger than the listed count, the loop does not run.
        For intCheckDraw2 = intCheckDraw1 + 1 To numberDraw
            cboCheckDraw.Items.Insert(1, "第" & CStr(intCheckDraw2) & "期")
        Next intCheckDraw2

    End Sub

    ''' <summary>
    ''' Shows the seven numbers of the chosen draw by turning the combo index into a ResultPassArray
    ''' row.
    ''' </summary>
    Private Sub cboCheckdraw_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboCheckDraw.SelectedIndexChanged
        Dim intCheckDraw As Short
        ' Item count including the first item. Because the draws are listed newest first, count
        ' minus SelectedIndex equals the draw number. With [first, 3, 2, 1] the count is 4, so
        ' index 1 maps to row 3 and index 3 maps to row 1.
        intCheckDraw = cboCheckDraw.Items.Count

        ' A row counts as having a result only when its column 1 is non-zero. Otherwise, the
        ' message is shown only if the combo is enabled, so resetting the combo while it is
        ' disabled stays silent.
        If cboCheckDraw.SelectedItem = "未選期數" Then

            txtResult1.Text = ""
            txtResult2.Text = ""
            txtResult3.Text = ""
            txtResult4.Text = ""
            txtResult5.Text = ""
            txtResult6.Text = ""
            txtResult7.Text = ""

        ElseIf ResultPassArray(intCheckDraw - cboCheckDraw.SelectedIndex, 1) <> 0 Then

            ' The seven boxes are cleared and then filled from columns 1 to 7 of the mapped row.
            txtResult1.Text = ""
            txtResult2.Text = ""
            txtResult3.Text = ""
            txtResult4.Text = ""
            txtResult5.Text = ""
            txtResult6.Text = ""
            txtResult7.Text = ""
            txtResult1.Text = ResultPassArray(intCheckDraw - cboCheckDraw.SelectedIndex, 1)
            txtResult2.Text = ResultPassArray(intCheckDraw - cboCheckDraw.SelectedIndex, 2)
            txtResult3.Text = ResultPassArray(intCheckDraw - cboCheckDraw.SelectedIndex, 3)
            txtResult4.Text = ResultPassArray(intCheckDraw - cboCheckDraw.SelectedIndex, 4)
            txtResult5.Text = ResultPassArray(intCheckDraw - cboCheckDraw.SelectedIndex, 5)
            txtResult6.Text = ResultPassArray(intCheckDraw - cboCheckDraw.SelectedIndex, 6)
            txtResult7.Text = ResultPassArray(intCheckDraw - cboCheckDraw.SelectedIndex, 7)
        ElseIf cboCheckDraw.Enabled = True Then
            ' The message is built from the texts of the chosen year and draw items.
            MsgBox("沒有" & cboCheckYear.SelectedItem & cboCheckDraw.SelectedItem & "的攪珠結果!", MsgBoxStyle.Information, "提示")
            ' Going back to the first item raises this handler again, and that pass takes the
            ' first branch and clears the boxes.
            cboCheckDraw.SelectedIndex = 0
        End If
        ' Focus returns to the draw combo after every selection, including after the message box
        ' closes.
        cboCheckDraw.Focus()
    End Sub
#End Region



    ''' <summary>
    ''' Replaces the local Repeat.dat with the server copy when the server copy is newer. There is
    ''' no error handling here, so a failed request or a non-numeric stamp passes the exception to
    ''' the caller.
    ''' </summary>
    Public Sub liveUpdateRepeat()

        ' Checks the connection first, with the same proxy host and port, so nothing is requested
        ' or written when the server can't be reached.
        If IsConnectionAvailable("http://www.lottery-update.example/Repeat.dat", proxyHostValue, proxyPortValue, False) = False Then
            Exit Sub
        End If

        Dim Index As Short
        Dim FileCheck As String
        Dim remoteFile As String = "http://www.lottery-update.example/Repeat.dat"

        Dim remoteUri As New System.Uri(remoteFile)
        ' A plain GET of the whole file. The response is read fully into memory before anything on
        ' disk is touched.
        Dim myHttpWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create(remoteUri), System.Net.HttpWebRequest)
        myHttpWebRequest.Method = "GET"
        ' The proxy is used only when enableProxyValue is exactly the lowercase "y", while the
        ' connection check above always receives the host and port.
        If enableProxyValue = "y" Then
            myHttpWebRequest.Proxy = New System.Net.WebProxy(proxyHostValue, proxyPortValue)
        End If
        ' GetResponse raises a WebException for a failed request or an HTTP error status, and
        ' nothing here catches it.
        Dim myHttpWebResponse As System.Net.HttpWebResponse = CType(myHttpWebRequest.GetResponse(), System.Net.HttpWebResponse)
        ' Encoding.Default is the system ANSI code page, and it is used again for writing, so the
        ' text is written back in the same encoding it was read in.
        Dim sr As New System.IO.StreamReader(myHttpWebResponse.GetResponseStream, System.Text.Encoding.Default)
        Dim TextUpdate As String
        Dim updateTime As String
        TextUpdate = ""
        ' Lines are read one at a time so the sixth one can be kept apart. Each is added back with
        ' vbCrLf, so the saved file keeps the same line layout and the local check can find the
        ' stamp on line six.
        TextUpdate = TextUpdate & sr.ReadLine & vbCrLf
        TextUpdate = TextUpdate & sr.ReadLine & vbCrLf
        TextUpdate = TextUpdate & sr.ReadLine & vbCrLf
        TextUpdate = TextUpdate & sr.ReadLine & vbCrLf
        TextUpdate = TextUpdate & sr.ReadLine & vbCrLf
        ' Line six is the version stamp, and it must be numeric for the CLng comparison below.
        updateTime = sr.ReadLine
        TextUpdate = TextUpdate & updateTime & vbCrLf
        ' The rest of the file is added unchanged.
        TextUpdate = TextUpdate & sr.ReadToEnd

        ' Closing the response also releases its stream, and the downloaded text is already held
        ' in TextUpdate.
        myHttpWebResponse.Close()

        ' Starts empty, and the loop below replaces it with the last line read.
        FileCheck = ""

        ' With no local file there is nothing to compare against, so the download is written
        ' straight away.
        If File.Exists(programPath & "Repeat.dat") Then

            FileOpen(1, programPath & "Repeat.dat", OpenMode.Input)

            ' Reads lines one to six and keeps only the last, which is the local stamp. If the
            ' file has fewer than six lines, LineInput raises an end-of-file error.
            For Index = 1 To 6
                FileCheck = LineInput(1)
            Next
            FileClose(1)
            ' Numeric comparison, so a remote stamp of 1000 beats a local 999 even though the
            ' string 999 sorts after 1000. An equal or smaller remote stamp leaves the local file
            ' as it is.
            If CLng(FileCheck) < CLng(updateTime) Then

                ' FileMode.Create truncates the existing file, so the whole new text replaces it
                ' rather than being added to the end.
                Dim fswDrawData As New System.IO.FileStream(programPath & "Repeat.dat", IO.FileMode.Create)
                Dim writerDrawData As New System.IO.StreamWriter(fswDrawData, System.Text.Encoding.Default)
                writerDrawData.Write(TextUpdate)
                writerDrawData.Close()
                fswDrawData.Close()
            End If
        Else
            ' Same write path as the update branch, creating the file under programPath.
            Dim fswDrawData As New System.IO.FileStream(programPath & "Repeat.dat", IO.FileMode.Create)
            Dim writerDrawData As New System.IO.StreamWriter(fswDrawData, System.Text.Encoding.Default)
            writerDrawData.Write(TextUpdate)
            writerDrawData.Close()
            fswDrawData.Close()

        End If

        ' Reached after either branch, whether or not the file was written.
        Exit Sub


    End Sub

End Class
