' Routes clicks on 98 numbered controls of this form into one shared method, analysisButtonClick,
' so every selection takes the same path. There are two sets of 49 controls: the plain imgAnalysis
' set passes the mode string "Normal", and the imgAnalysisSpecial set passes "Special". In both
' sets the number passed is the control's own suffix, from 1 to 49. Each handler is wired by a
' Handles clause, ignores sender and e, and hands over its own control field. The call runs on the
' UI thread once per click, and the file keeps no state of its own.
Partial Public Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form

#Region "Set Your Number"
    ''' <summary>
    ''' Each handler in the Normal set is bound by its Handles clause to exactly one control, so the
    ''' framework calls it only for clicks on that control, and sender and e are never read. The
    ''' control is passed by field name rather than through sender. Renaming or replacing a control
    ''' therefore means updating both the Handles clause and the first argument, or the wrong
    ''' control reaches analysisButtonClick.
    ''' </summary>
    Private Sub imgAnalysis1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis1.Click
        ' The second argument is a literal that must equal the digit suffix of the control's name:
        ' a click on imgAnalysis1 delivers number 1 with mode "Normal". Nothing checks this
        ' pairing at run time, so a copy-paste slip such as passing 2 here would silently hand the
        ' wrong number to analysisButtonClick.
        analysisButtonClick(imgAnalysis1, 1, "Normal")
    End Sub

    Private Sub imgAnalysis2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis2.Click
        analysisButtonClick(imgAnalysis2, 2, "Normal")
    End Sub
    Private Sub imgAnalysis3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis3.Click
        analysisButtonClick(imgAnalysis3, 3, "Normal")
    End Sub
    Private Sub imgAnalysis4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis4.Click
        analysisButtonClick(imgAnalysis4, 4, "Normal")
    End Sub
    Private Sub imgAnalysis5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis5.Click
        analysisButtonClick(imgAnalysis5, 5, "Normal")
    End Sub

    Private Sub imgAnalysis6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis6.Click
        analysisButtonClick(imgAnalysis6, 6, "Normal")
    End Sub
    Private Sub imgAnalysis7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis7.Click
        analysisButtonClick(imgAnalysis7, 7, "Normal")
    End Sub
    Private Sub imgAnalysis8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis8.Click
        analysisButtonClick(imgAnalysis8, 8, "Normal")
    End Sub
    Private Sub imgAnalysis9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis9.Click
        analysisButtonClick(imgAnalysis9, 9, "Normal")
    End Sub

    Private Sub imgAnalysis10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis10.Click
        ' analysisButtonClick runs synchronously inside the Click event on the UI thread, so the
        ' form takes no further input until that call returns. A slow step added there would
        ' freeze the whole grid of controls, not just the one clicked.
        analysisButtonClick(imgAnalysis10, 10, "Normal")
    End Sub
    Private Sub imgAnalysis11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis11.Click
        analysisButtonClick(imgAnalysis11, 11, "Normal")
    End Sub
    Private Sub imgAnalysis12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis12.Click
        analysisButtonClick(imgAnalysis12, 12, "Normal")
    End Sub
    Private Sub imgAnalysis13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis13.Click
        analysisButtonClick(imgAnalysis13, 13, "Normal")
    End Sub
    Private Sub imgAnalysis14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis14.Click
        analysisButtonClick(imgAnalysis14, 14, "Normal")
    End Sub

    Private Sub imgAnalysis15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis15.Click
        analysisButtonClick(imgAnalysis15, 15, "Normal")
    End Sub
    Private Sub imgAnalysis16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis16.Click
        analysisButtonClick(imgAnalysis16, 16, "Normal")
    End Sub
    Private Sub imgAnalysis17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis17.Click
        analysisButtonClick(imgAnalysis17, 17, "Normal")
    End Sub
    Private Sub imgAnalysis18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis18.Click
        analysisButtonClick(imgAnalysis18, 18, "Normal")
    End Sub
    Private Sub imgAnalysis19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis19.Click
        analysisButtonClick(imgAnalysis19, 19, "Normal")
    End Sub

    Private Sub imgAnalysis20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis20.Click
        ' Numbers in the Normal set run without gaps from 1 to 49, and each value appears exactly
        ' once, so no two Normal controls report the same number. Keep this one-to-one mapping if
        ' handlers are added or moved.
        analysisButtonClick(imgAnalysis20, 20, "Normal")
    End Sub
    Private Sub imgAnalysis21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis21.Click
        analysisButtonClick(imgAnalysis21, 21, "Normal")
    End Sub
    Private Sub imgAnalysis22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis22.Click
        analysisButtonClick(imgAnalysis22, 22, "Normal")
    End Sub
    Private Sub imgAnalysis23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis23.Click
        analysisButtonClick(imgAnalysis23, 23, "Normal")
    End Sub
    Private Sub imgAnalysis24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis24.Click
        analysisButtonClick(imgAnalysis24, 24, "Normal")
    End Sub

    Private Sub imgAnalysis25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis25.Click
        analysisButtonClick(imgAnalysis25, 25, "Normal")
    End Sub
    Private Sub imgAnalysis26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis26.Click
        analysisButtonClick(imgAnalysis26, 26, "Normal")
    End Sub
    Private Sub imgAnalysis27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis27.Click
        analysisButtonClick(imgAnalysis27, 27, "Normal")
    End Sub
    Private Sub imgAnalysis28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis28.Click
        analysisButtonClick(imgAnalysis28, 28, "Normal")
    End Sub
    Private Sub imgAnalysis29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis29.Click
        analysisButtonClick(imgAnalysis29, 29, "Normal")
    End Sub

    Private Sub imgAnalysis30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis30.Click
        analysisButtonClick(imgAnalysis30, 30, "Normal")
    End Sub
    Private Sub imgAnalysis31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis31.Click
        analysisButtonClick(imgAnalysis31, 31, "Normal")
    End Sub
    Private Sub imgAnalysis32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis32.Click
        analysisButtonClick(imgAnalysis32, 32, "Normal")
    End Sub
    Private Sub imgAnalysis33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis33.Click
        analysisButtonClick(imgAnalysis33, 33, "Normal")
    End Sub
    Private Sub imgAnalysis34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis34.Click
        analysisButtonClick(imgAnalysis34, 34, "Normal")
    End Sub

    Private Sub imgAnalysis35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis35.Click
        analysisButtonClick(imgAnalysis35, 35, "Normal")
    End Sub
    Private Sub imgAnalysis36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis36.Click
        analysisButtonClick(imgAnalysis36, 36, "Normal")
    End Sub
    Private Sub imgAnalysis37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis37.Click
        analysisButtonClick(imgAnalysis37, 37, "Normal")
    End Sub
    Private Sub imgAnalysis38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis38.Click
        analysisButtonClick(imgAnalysis38, 38, "Normal")
    End Sub
    Private Sub imgAnalysis39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis39.Click
        analysisButtonClick(imgAnalysis39, 39, "Normal")
    End Sub

    Private Sub imgAnalysis40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis40.Click
        analysisButtonClick(imgAnalysis40, 40, "Normal")
    End Sub
    Private Sub imgAnalysis41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis41.Click
        analysisButtonClick(imgAnalysis41, 41, "Normal")
    End Sub
    Private Sub imgAnalysis42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis42.Click
        analysisButtonClick(imgAnalysis42, 42, "Normal")
    End Sub
    Private Sub imgAnalysis43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis43.Click
        analysisButtonClick(imgAnalysis43, 43, "Normal")
    End Sub
    Private Sub imgAnalysis44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis44.Click
        analysisButtonClick(imgAnalysis44, 44, "Normal")
    End Sub

    Private Sub imgAnalysis45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis45.Click
        analysisButtonClick(imgAnalysis45, 45, "Normal")
    End Sub
    Private Sub imgAnalysis46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis46.Click
        analysisButtonClick(imgAnalysis46, 46, "Normal")
    End Sub
    Private Sub imgAnalysis47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis47.Click
        analysisButtonClick(imgAnalysis47, 47, "Normal")
    End Sub
    Private Sub imgAnalysis48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis48.Click
        analysisButtonClick(imgAnalysis48, 48, "Normal")
    End Sub
    Private Sub imgAnalysis49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysis49.Click
        ' 49 is the highest number in either set. A control for any higher value would need its
        ' own handler written in this same shape, because nothing here builds handlers from a list
        ' or a loop.
        analysisButtonClick(imgAnalysis49, 49, "Normal")
    End Sub


    ''' <summary>
    ''' The Special set repeats the same 1 to 49 numbering on separate controls, so one number can
    ''' be chosen from both sets. When analysisButtonClick receives a call, only the mode string and
    ''' the control passed tell the two sets apart.
    ''' </summary>
    Private Sub imgAnalysisSpecial1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial1.Click

        ' The mode strings are bare literals with no shared constant. A misspelling such as
        ' "special" or "Specail" would still compile and would pass a value that neither set uses.
        analysisButtonClick(imgAnalysisSpecial1, 1, "Special")

    End Sub

    Private Sub imgAnalysisSpecial2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial2.Click

        analysisButtonClick(imgAnalysisSpecial2, 2, "Special")

    End Sub

    Private Sub imgAnalysisSpecial3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial3.Click

        analysisButtonClick(imgAnalysisSpecial3, 3, "Special")

    End Sub

    Private Sub imgAnalysisSpecial4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial4.Click

        analysisButtonClick(imgAnalysisSpecial4, 4, "Special")

    End Sub

    Private Sub imgAnalysisSpecial5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial5.Click

        analysisButtonClick(imgAnalysisSpecial5, 5, "Special")

    End Sub

    Private Sub imgAnalysisSpecial6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial6.Click

        analysisButtonClick(imgAnalysisSpecial6, 6, "Special")

    End Sub

    Private Sub imgAnalysisSpecial7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial7.Click

        analysisButtonClick(imgAnalysisSpecial7, 7, "Special")

    End Sub

    Private Sub imgAnalysisSpecial8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial8.Click

        ' For example, clicking imgAnalysisSpecial8 produces
        ' analysisButtonClick(imgAnalysisSpecial8, 8, "Special"), while clicking imgAnalysis8
        ' produces the same number 8 with "Normal". The shared method receives identical numbers
        ' from both and must rely on the mode to separate them.
        analysisButtonClick(imgAnalysisSpecial8, 8, "Special")

    End Sub

    Private Sub imgAnalysisSpecial9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial9.Click

        analysisButtonClick(imgAnalysisSpecial9, 9, "Special")

    End Sub

    Private Sub imgAnalysisSpecial10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial10.Click

        analysisButtonClick(imgAnalysisSpecial10, 10, "Special")

    End Sub

    Private Sub imgAnalysisSpecial11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial11.Click

        analysisButtonClick(imgAnalysisSpecial11, 11, "Special")

    End Sub

    Private Sub imgAnalysisSpecial12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial12.Click

        analysisButtonClick(imgAnalysisSpecial12, 12, "Special")

    End Sub

    Private Sub imgAnalysisSpecial13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial13.Click

        analysisButtonClick(imgAnalysisSpecial13, 13, "Special")

    End Sub

    Private Sub imgAnalysisSpecial14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial14.Click

        analysisButtonClick(imgAnalysisSpecial14, 14, "Special")

    End Sub

    Private Sub imgAnalysisSpecial15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial15.Click

        analysisButtonClick(imgAnalysisSpecial15, 15, "Special")

    End Sub

    Private Sub imgAnalysisSpecial16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial16.Click

        analysisButtonClick(imgAnalysisSpecial16, 16, "Special")

    End Sub

    Private Sub imgAnalysisSpecial17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial17.Click

        analysisButtonClick(imgAnalysisSpecial17, 17, "Special")

    End Sub

    Private Sub imgAnalysisSpecial18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial18.Click

        analysisButtonClick(imgAnalysisSpecial18, 18, "Special")

    End Sub

    Private Sub imgAnalysisSpecial19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial19.Click

        analysisButtonClick(imgAnalysisSpecial19, 19, "Special")

    End Sub

    Private Sub imgAnalysisSpecial20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial20.Click

        ' The blank lines inside the Special handlers change nothing, since each body is still a
        ' single call. The order of handlers in the source also has no effect on which one runs,
        ' because each is chosen only by its Handles clause.
        analysisButtonClick(imgAnalysisSpecial20, 20, "Special")

    End Sub

    Private Sub imgAnalysisSpecial21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial21.Click

        analysisButtonClick(imgAnalysisSpecial21, 21, "Special")

    End Sub

    Private Sub imgAnalysisSpecial22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial22.Click

        analysisButtonClick(imgAnalysisSpecial22, 22, "Special")

    End Sub

    Private Sub imgAnalysisSpecial23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial23.Click

        analysisButtonClick(imgAnalysisSpecial23, 23, "Special")

    End Sub

    Private Sub imgAnalysisSpecial24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial24.Click

        analysisButtonClick(imgAnalysisSpecial24, 24, "Special")

    End Sub

    Private Sub imgAnalysisSpecial25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial25.Click

        analysisButtonClick(imgAnalysisSpecial25, 25, "Special")

    End Sub

    Private Sub imgAnalysisSpecial26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial26.Click

        analysisButtonClick(imgAnalysisSpecial26, 26, "Special")

    End Sub

    Private Sub imgAnalysisSpecial27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial27.Click

        analysisButtonClick(imgAnalysisSpecial27, 27, "Special")

    End Sub

    Private Sub imgAnalysisSpecial28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial28.Click

        analysisButtonClick(imgAnalysisSpecial28, 28, "Special")

    End Sub

    Private Sub imgAnalysisSpecial29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial29.Click

        analysisButtonClick(imgAnalysisSpecial29, 29, "Special")

    End Sub

    Private Sub imgAnalysisSpecial30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial30.Click

        analysisButtonClick(imgAnalysisSpecial30, 30, "Special")

    End Sub

    Private Sub imgAnalysisSpecial31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial31.Click

        analysisButtonClick(imgAnalysisSpecial31, 31, "Special")

    End Sub

    Private Sub imgAnalysisSpecial32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial32.Click

        analysisButtonClick(imgAnalysisSpecial32, 32, "Special")

    End Sub

    Private Sub imgAnalysisSpecial33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial33.Click

        analysisButtonClick(imgAnalysisSpecial33, 33, "Special")

    End Sub

    Private Sub imgAnalysisSpecial34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial34.Click

        analysisButtonClick(imgAnalysisSpecial34, 34, "Special")

    End Sub

    Private Sub imgAnalysisSpecial35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial35.Click

        analysisButtonClick(imgAnalysisSpecial35, 35, "Special")

    End Sub

    Private Sub imgAnalysisSpecial36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial36.Click

        analysisButtonClick(imgAnalysisSpecial36, 36, "Special")

    End Sub

    Private Sub imgAnalysisSpecial37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial37.Click

        analysisButtonClick(imgAnalysisSpecial37, 37, "Special")

    End Sub

    Private Sub imgAnalysisSpecial38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial38.Click

        analysisButtonClick(imgAnalysisSpecial38, 38, "Special")

    End Sub

    Private Sub imgAnalysisSpecial39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial39.Click

        analysisButtonClick(imgAnalysisSpecial39, 39, "Special")

    End Sub

    Private Sub imgAnalysisSpecial40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial40.Click

        analysisButtonClick(imgAnalysisSpecial40, 40, "Special")

    End Sub

    Private Sub imgAnalysisSpecial41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial41.Click

        analysisButtonClick(imgAnalysisSpecial41, 41, "Special")

    End Sub

    Private Sub imgAnalysisSpecial42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial42.Click

        analysisButtonClick(imgAnalysisSpecial42, 42, "Special")

    End Sub

    Private Sub imgAnalysisSpecial43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial43.Click

        analysisButtonClick(imgAnalysisSpecial43, 43, "Special")

    End Sub

    Private Sub imgAnalysisSpecial44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial44.Click

        analysisButtonClick(imgAnalysisSpecial44, 44, "Special")

    End Sub

    Private Sub imgAnalysisSpecial45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial45.Click

        analysisButtonClick(imgAnalysisSpecial45, 45, "Special")

    End Sub

    Private Sub imgAnalysisSpecial46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial46.Click

        analysisButtonClick(imgAnalysisSpecial46, 46, "Special")

    End Sub

    Private Sub imgAnalysisSpecial47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial47.Click

        analysisButtonClick(imgAnalysisSpecial47, 47, "Special")

    End Sub

    Private Sub imgAnalysisSpecial48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial48.Click

        analysisButtonClick(imgAnalysisSpecial48, 48, "Special")

    End Sub

    Private Sub imgAnalysisSpecial49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgAnalysisSpecial49.Click

        ' This closes the Special set at 49, matching the Normal range. The two sets stay
        ' symmetrical, with each number from 1 to 49 having exactly one Normal handler and one
        ' Special handler. A change to one set's range should be mirrored in the other.
        analysisButtonClick(imgAnalysisSpecial49, 49, "Special")

    End Sub
#End Region

End Class
