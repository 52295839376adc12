' Refreshes a two-series statistics panel with sixteen slots, indices 0 to 15, showing each count
' in seqArray and seqArray_2 as a text label, a progress bar and a percentage of maxCount.
' updateBarChart first scans slots 1 to 15 of both arrays to find one bar scale and one highlight
' value. It then writes the first series' labels, bars and percentages, followed by the same for
' the second series. Both series share that scale and highlight, so their bars and red labels can
' be compared directly. The method only reads the form-level arrays, so they must be filled before
' it is called, and because it writes WinForms controls it belongs on the UI thread.
Partial Public Class frm15Statistic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' maxCount is the denominator for every percentage label in both series. The counts themselves
    ''' come from seqArray and seqArray_2, which are read at indices 0 through 15.
    ''' </summary>
    Private Sub updateBarChart(ByVal maxCount As Long)
        ' loopMax becomes the shared Maximum of all 32 progress bars, and ymax is the largest
        ' count found by the scan.
        Dim i, loopMax, ymax As Short

        ymax = 0
        ' Starting at 2000 gives the bars a floor scale. If every count is at most 2000, each bar
        ' shows its share of 2000 rather than stretching the largest count to full width.
        loopMax = 2000
        ' This scan covers indices 1 to 15 only, so slot 0 of either array never raises loopMax.
        ' For example, with series maxima of 1800 and 2500, loopMax becomes 2500; if both maxima
        ' are 1200, loopMax stays 2000.
        For i = 1 To 15
            If seqArray(i) > loopMax Then
                loopMax = seqArray(i)
            End If
            If seqArray_2(i) > loopMax Then
                loopMax = seqArray_2(i)
            End If
        Next
        ' This repeats the same 1 to 15 scan from 0 to find the true largest count across both
        ' series, with no floor. With maxima of 1200 and 900, ymax is 1200 while loopMax is still
        ' 2000.
        For i = 1 To 15
            If seqArray(i) > ymax Then
                ymax = seqArray(i)
            End If
            If seqArray_2(i) > ymax Then
                ymax = seqArray_2(i)
            End If
        Next

        ' Any slot, including slot 0, whose count equals the shared ymax turns red and all others
        ' turn black. Ties all turn red, and a series whose maximum is below the other series'
        ' maximum gets no red label. If every count is 0, ymax stays 0 and every label with 0
        ' turns red.
        If seqArray(0) = ymax Then
            lblSum0.ForeColor = Color.Red
        Else
            lblSum0.ForeColor = Color.Black
        End If
        ' The numeric count is assigned straight to Text, relying on Visual Basic's implicit
        ' conversion to a string.
        lblSum0.Text = seqArray(0)

        ' Slots 1 to 15 follow the same pattern as slot 0: the color is chosen against ymax, then
        ' the count is written.
        If seqArray(1) = ymax Then
            lblSum1.ForeColor = Color.Red
        Else
            lblSum1.ForeColor = Color.Black
        End If
        lblSum1.Text = seqArray(1)

        If seqArray(2) = ymax Then
            lblSum2.ForeColor = Color.Red
        Else
            lblSum2.ForeColor = Color.Black
        End If
        lblSum2.Text = seqArray(2)
        If seqArray(3) = ymax Then
            lblSum3.ForeColor = Color.Red
        Else
            lblSum3.ForeColor = Color.Black
        End If
        lblSum3.Text = seqArray(3)
        If seqArray(4) = ymax Then
            lblSum4.ForeColor = Color.Red
        Else
            lblSum4.ForeColor = Color.Black
        End If
        lblSum4.Text = seqArray(4)
        If seqArray(5) = ymax Then
            lblSum5.ForeColor = Color.Red
        Else
            lblSum5.ForeColor = Color.Black
        End If
        lblSum5.Text = seqArray(5)
        If seqArray(6) = ymax Then
            lblSum6.ForeColor = Color.Red
        Else
            lblSum6.ForeColor = Color.Black
        End If
        lblSum6.Text = seqArray(6)
        If seqArray(7) = ymax Then
            lblSum7.ForeColor = Color.Red
        Else
            lblSum7.ForeColor = Color.Black
        End If
        lblSum7.Text = seqArray(7)
        If seqArray(8) = ymax Then
            lblSum8.ForeColor = Color.Red
        Else
            lblSum8.ForeColor = Color.Black
        End If
        lblSum8.Text = seqArray(8)
        If seqArray(9) = ymax Then
            lblSum9.ForeColor = Color.Red
        Else
            lblSum9.ForeColor = Color.Black
        End If
        lblSum9.Text = seqArray(9)
        If seqArray(10) = ymax Then
            lblSum10.ForeColor = Color.Red
        Else
            lblSum10.ForeColor = Color.Black
        End If
        lblSum10.Text = seqArray(10)
        If seqArray(11) = ymax Then
            lblSum11.ForeColor = Color.Red
        Else
            lblSum11.ForeColor = Color.Black
        End If
        lblSum11.Text = seqArray(11)
        If seqArray(12) = ymax Then
            lblSum12.ForeColor = Color.Red
        Else
            lblSum12.ForeColor = Color.Black
        End If
        lblSum12.Text = seqArray(12)
        If seqArray(13) = ymax Then
            lblSum13.ForeColor = Color.Red
        Else
            lblSum13.ForeColor = Color.Black
        End If
        lblSum13.Text = seqArray(13)
        If seqArray(14) = ymax Then
            lblSum14.ForeColor = Color.Red
        Else
            lblSum14.ForeColor = Color.Black
        End If
        lblSum14.Text = seqArray(14)
        If seqArray(15) = ymax Then
            lblSum15.ForeColor = Color.Red
        Else
            lblSum15.ForeColor = Color.Black
        End If
        lblSum15.Text = seqArray(15)

        ' Every bar in the first series gets the same Maximum, so bar lengths are proportional
        ' across slots. Setting Maximum before Value matters, because a ProgressBar rejects a
        ' Value above its current Maximum.
        pbr0.Maximum = loopMax
        pbr1.Maximum = loopMax
        pbr2.Maximum = loopMax
        pbr3.Maximum = loopMax
        pbr4.Maximum = loopMax
        pbr5.Maximum = loopMax
        pbr6.Maximum = loopMax
        pbr7.Maximum = loopMax
        pbr8.Maximum = loopMax
        pbr9.Maximum = loopMax
        pbr10.Maximum = loopMax
        pbr11.Maximum = loopMax
        pbr12.Maximum = loopMax
        pbr13.Maximum = loopMax
        pbr14.Maximum = loopMax
        pbr15.Maximum = loopMax

        ' Each bar shows its raw count on the shared loopMax scale. For example, with loopMax
        ' 2500, a count of 1250 fills half the bar.
        pbr0.Value = seqArray(0)
        pbr1.Value = seqArray(1)
        pbr2.Value = seqArray(2)
        pbr3.Value = seqArray(3)
        pbr4.Value = seqArray(4)
        pbr5.Value = seqArray(5)
        pbr6.Value = seqArray(6)
        pbr7.Value = seqArray(7)
        pbr8.Value = seqArray(8)
        pbr9.Value = seqArray(9)
        pbr10.Value = seqArray(10)
        pbr11.Value = seqArray(11)
        pbr12.Value = seqArray(12)
        pbr13.Value = seqArray(13)
        pbr14.Value = seqArray(14)
        pbr15.Value = seqArray(15)

        ' The / operator performs floating-point division, and FormatPercent multiplies by 100 and
        ' keeps two decimals. For example, 150 out of a maxCount of 1000 gives 0.15, shown as
        ' 15.00% in the current culture's format. A maxCount of 0 produces floating-point infinity
        ' or NaN rather than a division exception.
        lblPercent0.Text = FormatPercent(seqArray(0) / maxCount, 2)
        lblPercent1.Text = FormatPercent(seqArray(1) / maxCount, 2)
        lblPercent2.Text = FormatPercent(seqArray(2) / maxCount, 2)
        lblPercent3.Text = FormatPercent(seqArray(3) / maxCount, 2)
        lblPercent4.Text = FormatPercent(seqArray(4) / maxCount, 2)
        lblPercent5.Text = FormatPercent(seqArray(5) / maxCount, 2)
        lblPercent6.Text = FormatPercent(seqArray(6) / maxCount, 2)
        lblPercent7.Text = FormatPercent(seqArray(7) / maxCount, 2)
        lblPercent8.Text = FormatPercent(seqArray(8) / maxCount, 2)
        lblPercent9.Text = FormatPercent(seqArray(9) / maxCount, 2)
        lblPercent10.Text = FormatPercent(seqArray(10) / maxCount, 2)
        lblPercent11.Text = FormatPercent(seqArray(11) / maxCount, 2)
        lblPercent12.Text = FormatPercent(seqArray(12) / maxCount, 2)
        lblPercent13.Text = FormatPercent(seqArray(13) / maxCount, 2)
        lblPercent14.Text = FormatPercent(seqArray(14) / maxCount, 2)
        lblPercent15.Text = FormatPercent(seqArray(15) / maxCount, 2)

        ' The second series is colored against the same ymax as the first, so a red label here
        ' means this slot holds the overall largest count across both arrays.
        If seqArray_2(0) = ymax Then
            lblSum0_2.ForeColor = Color.Red
        Else
            lblSum0_2.ForeColor = Color.Black
        End If
        ' Like the first series, the count is written to Text through implicit conversion.
        lblSum0_2.Text = seqArray_2(0)

        If seqArray_2(1) = ymax Then
            lblSum1_2.ForeColor = Color.Red
        Else
            lblSum1_2.ForeColor = Color.Black
        End If
        lblSum1_2.Text = seqArray_2(1)

        If seqArray_2(2) = ymax Then
            lblSum2_2.ForeColor = Color.Red
        Else
            lblSum2_2.ForeColor = Color.Black
        End If
        lblSum2_2.Text = seqArray_2(2)
        If seqArray_2(3) = ymax Then
            lblSum3_2.ForeColor = Color.Red
        Else
            lblSum3_2.ForeColor = Color.Black
        End If
        lblSum3_2.Text = seqArray_2(3)
        If seqArray_2(4) = ymax Then
            lblSum4_2.ForeColor = Color.Red
        Else
            lblSum4_2.ForeColor = Color.Black
        End If
        lblSum4_2.Text = seqArray_2(4)
        If seqArray_2(5) = ymax Then
            lblSum5_2.ForeColor = Color.Red
        Else
            lblSum5_2.ForeColor = Color.Black
        End If
        lblSum5_2.Text = seqArray_2(5)
        If seqArray_2(6) = ymax Then
            lblSum6_2.ForeColor = Color.Red
        Else
            lblSum6_2.ForeColor = Color.Black
        End If
        lblSum6_2.Text = seqArray_2(6)
        If seqArray_2(7) = ymax Then
            lblSum7_2.ForeColor = Color.Red
        Else
            lblSum7_2.ForeColor = Color.Black
        End If
        lblSum7_2.Text = seqArray_2(7)
        If seqArray_2(8) = ymax Then
            lblSum8_2.ForeColor = Color.Red
        Else
            lblSum8_2.ForeColor = Color.Black
        End If
        lblSum8_2.Text = seqArray_2(8)
        If seqArray_2(9) = ymax Then
            lblSum9_2.ForeColor = Color.Red
        Else
            lblSum9_2.ForeColor = Color.Black
        End If
        lblSum9_2.Text = seqArray_2(9)
        If seqArray_2(10) = ymax Then
            lblSum10_2.ForeColor = Color.Red
        Else
            lblSum10_2.ForeColor = Color.Black
        End If
        lblSum10_2.Text = seqArray_2(10)
        If seqArray_2(11) = ymax Then
            lblSum11_2.ForeColor = Color.Red
        Else
            lblSum11_2.ForeColor = Color.Black
        End If
        lblSum11_2.Text = seqArray_2(11)
        If seqArray_2(12) = ymax Then
            lblSum12_2.ForeColor = Color.Red
        Else
            lblSum12_2.ForeColor = Color.Black
        End If
        lblSum12_2.Text = seqArray_2(12)
        If seqArray_2(13) = ymax Then
            lblSum13_2.ForeColor = Color.Red
        Else
            lblSum13_2.ForeColor = Color.Black
        End If
        lblSum13_2.Text = seqArray_2(13)
        If seqArray_2(14) = ymax Then
            lblSum14_2.ForeColor = Color.Red
        Else
            lblSum14_2.ForeColor = Color.Black
        End If
        lblSum14_2.Text = seqArray_2(14)
        If seqArray_2(15) = ymax Then
            lblSum15_2.ForeColor = Color.Red
        Else
            lblSum15_2.ForeColor = Color.Black
        End If
        lblSum15_2.Text = seqArray_2(15)

        ' The second series' bars use the same loopMax as the first series. Equal counts in the
        ' two series therefore draw bars of equal length. Maximum is again set before Value.
        pbr0_2.Maximum = loopMax
        pbr1_2.Maximum = loopMax
        pbr2_2.Maximum = loopMax
        pbr3_2.Maximum = loopMax
        pbr4_2.Maximum = loopMax
        pbr5_2.Maximum = loopMax
        pbr6_2.Maximum = loopMax
        pbr7_2.Maximum = loopMax
        pbr8_2.Maximum = loopMax
        pbr9_2.Maximum = loopMax
        pbr10_2.Maximum = loopMax
        pbr11_2.Maximum = loopMax
        pbr12_2.Maximum = loopMax
        pbr13_2.Maximum = loopMax
        pbr14_2.Maximum = loopMax
        pbr15_2.Maximum = loopMax

        ' Values are taken from seqArray_2 slot for slot, matching the order of the second row of
        ' bars.
        pbr0_2.Value = seqArray_2(0)
        pbr1_2.Value = seqArray_2(1)
        pbr2_2.Value = seqArray_2(2)
        pbr3_2.Value = seqArray_2(3)
        pbr4_2.Value = seqArray_2(4)
        pbr5_2.Value = seqArray_2(5)
        pbr6_2.Value = seqArray_2(6)
        pbr7_2.Value = seqArray_2(7)
        pbr8_2.Value = seqArray_2(8)
        pbr9_2.Value = seqArray_2(9)
        pbr10_2.Value = seqArray_2(10)
        pbr11_2.Value = seqArray_2(11)
        pbr12_2.Value = seqArray_2(12)
        pbr13_2.Value = seqArray_2(13)
        pbr14_2.Value = seqArray_2(14)
        pbr15_2.Value = seqArray_2(15)

        ' Second-series percentages use the same maxCount denominator as the first series, so
        ' percentages in both rows are shares of one total.
        lblPercent0_2.Text = FormatPercent(seqArray_2(0) / maxCount, 2)
        lblPercent1_2.Text = FormatPercent(seqArray_2(1) / maxCount, 2)
        lblPercent2_2.Text = FormatPercent(seqArray_2(2) / maxCount, 2)
        lblPercent3_2.Text = FormatPercent(seqArray_2(3) / maxCount, 2)
        lblPercent4_2.Text = FormatPercent(seqArray_2(4) / maxCount, 2)
        lblPercent5_2.Text = FormatPercent(seqArray_2(5) / maxCount, 2)
        lblPercent6_2.Text = FormatPercent(seqArray_2(6) / maxCount, 2)
        lblPercent7_2.Text = FormatPercent(seqArray_2(7) / maxCount, 2)
        lblPercent8_2.Text = FormatPercent(seqArray_2(8) / maxCount, 2)
        lblPercent9_2.Text = FormatPercent(seqArray_2(9) / maxCount, 2)
        lblPercent10_2.Text = FormatPercent(seqArray_2(10) / maxCount, 2)
        lblPercent11_2.Text = FormatPercent(seqArray_2(11) / maxCount, 2)
        lblPercent12_2.Text = FormatPercent(seqArray_2(12) / maxCount, 2)
        lblPercent13_2.Text = FormatPercent(seqArray_2(13) / maxCount, 2)
        lblPercent14_2.Text = FormatPercent(seqArray_2(14) / maxCount, 2)
        lblPercent15_2.Text = FormatPercent(seqArray_2(15) / maxCount, 2)

        ' This processes pending window messages, including repaints, before returning. The new
        ' labels and bars then appear even if the caller keeps the UI thread busy afterwards. It
        ' can also run other queued event handlers at this point.
        Application.DoEvents()
    End Sub
End Class
