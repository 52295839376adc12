' Tallies the sum of the six numbers in each stored draw, year by year, and shows the running
' distribution on the form. sumStatistic walks the years and loads each year's draws through
' Frm1.loadpass. It adds every draw's sum to the shared sumArray, then calls updateSumCount and
' updateBarChart after each draw so the display keeps pace with the count. updateBarChart reads
' sumArray back in groups of ten and sets the labels, progress bars and percentages. The shared
' flag cancelGeneration is cleared at the start and checked before every draw, so a run can stop
' between draws.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmSumStatistic
	Inherits System.Windows.Forms.Form

	'筆算報表
	Private Sub updateBarChart(ByVal maxCount As Long)
		' sumPerTen holds the largest bucket count for the red highlight. maxSum is the common bar
		' scale; it starts at 450 so the bars keep that scale while counts are still small.
		Dim i, sumPerTen, maxSum As Short
		Dim tempSumArray() As Short
		Dim tenNo As Byte = 1
		maxSum = 450
		sumPerTen = 0
		' Indexes 0 to 30 exist, but only buckets 1 to 26 are filled and read.
		ReDim tempSumArray(30)
		' Slots 21 to 30 go to bucket 1. At i = 30, 30 Mod 10 = 0 closes the bucket and moves
		' tenNo to 2, so 31 to 40 land in bucket 2. This continues until 271 to 279 fill bucket
		' 26, which holds nine slots and is never closed, leaving tenNo at 26.
		For i = 21 To 279
			tempSumArray(tenNo) = tempSumArray(tenNo) + sumArray(i)
			If i Mod 10 = 0 Then
				' maxSum is only raised here, when a bucket closes at a multiple of ten.
				If tempSumArray(tenNo) > maxSum Then maxSum = tempSumArray(tenNo)
				tenNo = tenNo + 1
			End If
		Next 
		' A second pass over the finished buckets finds the highest count for the highlight.
		For i = 1 To tenNo
			If tempSumArray(i) > sumPerTen Then sumPerTen = tempSumArray(i)
		Next i
		' Each of the 26 blocks below follows the same pattern for one bucket: red if it equals
		' the highest count, black otherwise, then the count as text.
		If tempSumArray(1) = sumPerTen Then
			lblSum21_30.ForeColor = System.Drawing.Color.Red
		Else
			lblSum21_30.ForeColor = System.Drawing.Color.Black
		End If
		lblSum21_30.Text = CStr(tempSumArray(1))
		If tempSumArray(2) = sumPerTen Then
			lblSum31_40.ForeColor = System.Drawing.Color.Red
		Else
			lblSum31_40.ForeColor = System.Drawing.Color.Black
		End If
		lblSum31_40.Text = CStr(tempSumArray(2))
		If tempSumArray(3) = sumPerTen Then
			lblSum41_50.ForeColor = System.Drawing.Color.Red
		Else
			lblSum41_50.ForeColor = System.Drawing.Color.Black
		End If
		lblSum41_50.Text = CStr(tempSumArray(3))
		If tempSumArray(4) = sumPerTen Then
			lblSum51_60.ForeColor = System.Drawing.Color.Red
		Else
			lblSum51_60.ForeColor = System.Drawing.Color.Black
		End If
		lblSum51_60.Text = CStr(tempSumArray(4))
		If tempSumArray(5) = sumPerTen Then
			lblSum61_70.ForeColor = System.Drawing.Color.Red
		Else
			lblSum61_70.ForeColor = System.Drawing.Color.Black
		End If
		lblSum61_70.Text = CStr(tempSumArray(5))
		If tempSumArray(6) = sumPerTen Then
			lblSum71_80.ForeColor = System.Drawing.Color.Red
		Else
			lblSum71_80.ForeColor = System.Drawing.Color.Black
		End If
		lblSum71_80.Text = CStr(tempSumArray(6))
		If tempSumArray(7) = sumPerTen Then
			lblSum81_90.ForeColor = System.Drawing.Color.Red
		Else
			lblSum81_90.ForeColor = System.Drawing.Color.Black
		End If
		lblSum81_90.Text = CStr(tempSumArray(7))
		If tempSumArray(8) = sumPerTen Then
			lblSum91_100.ForeColor = System.Drawing.Color.Red
		Else
			lblSum91_100.ForeColor = System.Drawing.Color.Black
		End If
		lblSum91_100.Text = CStr(tempSumArray(8))
		If tempSumArray(9) = sumPerTen Then
			lblSum101_110.ForeColor = System.Drawing.Color.Red
		Else
			lblSum101_110.ForeColor = System.Drawing.Color.Black
		End If
		lblSum101_110.Text = CStr(tempSumArray(9))
		If tempSumArray(10) = sumPerTen Then
			lblSum111_120.ForeColor = System.Drawing.Color.Red
		Else
			lblSum111_120.ForeColor = System.Drawing.Color.Black
		End If
		lblSum111_120.Text = CStr(tempSumArray(10))
		If tempSumArray(11) = sumPerTen Then
			lblSum121_130.ForeColor = System.Drawing.Color.Red
		Else
			lblSum121_130.ForeColor = System.Drawing.Color.Black
		End If
		lblSum121_130.Text = CStr(tempSumArray(11))
		If tempSumArray(12) = sumPerTen Then
			lblSum131_140.ForeColor = System.Drawing.Color.Red
		Else
			lblSum131_140.ForeColor = System.Drawing.Color.Black
		End If
		lblSum131_140.Text = CStr(tempSumArray(12))
		If tempSumArray(13) = sumPerTen Then
			lblSum141_150.ForeColor = System.Drawing.Color.Red
		Else
			lblSum141_150.ForeColor = System.Drawing.Color.Black
		End If
		lblSum141_150.Text = CStr(tempSumArray(13))
		If tempSumArray(14) = sumPerTen Then
			lblSum151_160.ForeColor = System.Drawing.Color.Red
		Else
			lblSum151_160.ForeColor = System.Drawing.Color.Black
		End If
		lblSum151_160.Text = CStr(tempSumArray(14))
		If tempSumArray(15) = sumPerTen Then
			lblSum161_170.ForeColor = System.Drawing.Color.Red
		Else
			lblSum161_170.ForeColor = System.Drawing.Color.Black
		End If
		lblSum161_170.Text = CStr(tempSumArray(15))
		If tempSumArray(16) = sumPerTen Then
			lblSum171_180.ForeColor = System.Drawing.Color.Red
		Else
			lblSum171_180.ForeColor = System.Drawing.Color.Black
		End If
		lblSum171_180.Text = CStr(tempSumArray(16))
		If tempSumArray(17) = sumPerTen Then
			lblSum181_190.ForeColor = System.Drawing.Color.Red
		Else
			lblSum181_190.ForeColor = System.Drawing.Color.Black
		End If
		lblSum181_190.Text = CStr(tempSumArray(17))
		If tempSumArray(18) = sumPerTen Then
			lblSum191_200.ForeColor = System.Drawing.Color.Red
		Else
			lblSum191_200.ForeColor = System.Drawing.Color.Black
		End If
		lblSum191_200.Text = CStr(tempSumArray(18))
		If tempSumArray(19) = sumPerTen Then
			lblSum201_210.ForeColor = System.Drawing.Color.Red
		Else
			lblSum201_210.ForeColor = System.Drawing.Color.Black
		End If
		lblSum201_210.Text = CStr(tempSumArray(19))
		If tempSumArray(20) = sumPerTen Then
			lblSum211_220.ForeColor = System.Drawing.Color.Red
		Else
			lblSum211_220.ForeColor = System.Drawing.Color.Black
		End If
		lblSum211_220.Text = CStr(tempSumArray(20))
		If tempSumArray(21) = sumPerTen Then
			lblSum221_230.ForeColor = System.Drawing.Color.Red
		Else
			lblSum221_230.ForeColor = System.Drawing.Color.Black
		End If
		lblSum221_230.Text = CStr(tempSumArray(21))
		If tempSumArray(22) = sumPerTen Then
			lblSum231_240.ForeColor = System.Drawing.Color.Red
		Else
			lblSum231_240.ForeColor = System.Drawing.Color.Black
		End If
		lblSum231_240.Text = CStr(tempSumArray(22))
		If tempSumArray(23) = sumPerTen Then
			lblSum241_250.ForeColor = System.Drawing.Color.Red
		Else
			lblSum241_250.ForeColor = System.Drawing.Color.Black
		End If
		lblSum241_250.Text = CStr(tempSumArray(23))
		If tempSumArray(24) = sumPerTen Then
			lblSum251_260.ForeColor = System.Drawing.Color.Red
		Else
			lblSum251_260.ForeColor = System.Drawing.Color.Black
		End If
		lblSum251_260.Text = CStr(tempSumArray(24))
		If tempSumArray(25) = sumPerTen Then
			lblSum261_270.ForeColor = System.Drawing.Color.Red
		Else
			lblSum261_270.ForeColor = System.Drawing.Color.Black
		End If
		lblSum261_270.Text = CStr(tempSumArray(25))
		If tempSumArray(26) = sumPerTen Then
			lblSum271_279.ForeColor = System.Drawing.Color.Red
		Else
			lblSum271_279.ForeColor = System.Drawing.Color.Black
		End If
		lblSum271_279.Text = CStr(tempSumArray(26))
		' Every bar shares maxSum as its Maximum so bar lengths can be compared. The Maximum is
		' set before any Value below.
		pbr21_30.Maximum = maxSum
		pbr31_40.Maximum = maxSum
		pbr41_50.Maximum = maxSum
		pbr51_60.Maximum = maxSum
		pbr61_70.Maximum = maxSum
		pbr71_80.Maximum = maxSum
		pbr81_90.Maximum = maxSum
		pbr91_100.Maximum = maxSum
		pbr101_110.Maximum = maxSum
		pbr111_120.Maximum = maxSum
		pbr121_130.Maximum = maxSum
		pbr131_140.Maximum = maxSum
		pbr141_150.Maximum = maxSum
		pbr151_160.Maximum = maxSum
		pbr161_170.Maximum = maxSum
		pbr171_180.Maximum = maxSum
		pbr181_190.Maximum = maxSum
		pbr191_200.Maximum = maxSum
		pbr201_210.Maximum = maxSum
		pbr211_220.Maximum = maxSum
		pbr221_230.Maximum = maxSum
		pbr231_240.Maximum = maxSum
		pbr241_250.Maximum = maxSum
		pbr251_260.Maximum = maxSum
		pbr261_270.Maximum = maxSum
		pbr271_279.Maximum = maxSum
		' Each bar's Value is its bucket count, read against the shared maxSum scale.
		pbr21_30.Value = tempSumArray(1)
		pbr31_40.Value = tempSumArray(2)
		pbr41_50.Value = tempSumArray(3)
		pbr51_60.Value = tempSumArray(4)
		pbr61_70.Value = tempSumArray(5)
		pbr71_80.Value = tempSumArray(6)
		pbr81_90.Value = tempSumArray(7)
		pbr91_100.Value = tempSumArray(8)
		pbr101_110.Value = tempSumArray(9)
		pbr111_120.Value = tempSumArray(10)
		pbr121_130.Value = tempSumArray(11)
		pbr131_140.Value = tempSumArray(12)
		pbr141_150.Value = tempSumArray(13)
		pbr151_160.Value = tempSumArray(14)
		pbr161_170.Value = tempSumArray(15)
		pbr171_180.Value = tempSumArray(16)
		pbr181_190.Value = tempSumArray(17)
		pbr191_200.Value = tempSumArray(18)
		pbr201_210.Value = tempSumArray(19)
		pbr211_220.Value = tempSumArray(20)
		pbr221_230.Value = tempSumArray(21)
		pbr231_240.Value = tempSumArray(22)
		pbr241_250.Value = tempSumArray(23)
		pbr251_260.Value = tempSumArray(24)
		pbr261_270.Value = tempSumArray(25)
		pbr271_279.Value = tempSumArray(26)
		' Each bucket count is shown as a share of maxCount, the total draw count passed from
		' sumStatistic, with two decimals. For example, 150 of 1500 shows as 10.00%.
		lblPercent21_30.Text = FormatPercent(tempSumArray(1) / maxCount, 2)
		lblPercent31_40.Text = FormatPercent(tempSumArray(2) / maxCount, 2)
		lblPercent41_50.Text = FormatPercent(tempSumArray(3) / maxCount, 2)
		lblPercent51_60.Text = FormatPercent(tempSumArray(4) / maxCount, 2)
		lblPercent61_70.Text = FormatPercent(tempSumArray(5) / maxCount, 2)
		lblPercent71_80.Text = FormatPercent(tempSumArray(6) / maxCount, 2)
		lblPercent81_90.Text = FormatPercent(tempSumArray(7) / maxCount, 2)
		lblPercent91_100.Text = FormatPercent(tempSumArray(8) / maxCount, 2)
		lblPercent101_110.Text = FormatPercent(tempSumArray(9) / maxCount, 2)
		lblPercent111_120.Text = FormatPercent(tempSumArray(10) / maxCount, 2)
		lblPercent121_130.Text = FormatPercent(tempSumArray(11) / maxCount, 2)
		lblPercent131_140.Text = FormatPercent(tempSumArray(12) / maxCount, 2)
		lblPercent141_150.Text = FormatPercent(tempSumArray(13) / maxCount, 2)
		lblPercent151_160.Text = FormatPercent(tempSumArray(14) / maxCount, 2)
		lblPercent161_170.Text = FormatPercent(tempSumArray(15) / maxCount, 2)
		lblPercent171_180.Text = FormatPercent(tempSumArray(16) / maxCount, 2)
		lblPercent181_190.Text = FormatPercent(tempSumArray(17) / maxCount, 2)
		lblPercent191_200.Text = FormatPercent(tempSumArray(18) / maxCount, 2)
		lblPercent201_210.Text = FormatPercent(tempSumArray(19) / maxCount, 2)
		lblPercent211_220.Text = FormatPercent(tempSumArray(20) / maxCount, 2)
		lblPercent221_230.Text = FormatPercent(tempSumArray(21) / maxCount, 2)
		lblPercent231_240.Text = FormatPercent(tempSumArray(22) / maxCount, 2)
		lblPercent241_250.Text = FormatPercent(tempSumArray(23) / maxCount, 2)
		lblPercent251_260.Text = FormatPercent(tempSumArray(24) / maxCount, 2)
		lblPercent261_270.Text = FormatPercent(tempSumArray(25) / maxCount, 2)
		lblPercent271_279.Text = FormatPercent(tempSumArray(26) / maxCount, 2)
		' This runs once per draw inside sumStatistic's loop, so here the form gets to repaint and
		' handle pending clicks before the next draw.
		System.Windows.Forms.Application.DoEvents()
	End Sub
	
	'總和數字規律
	Private Sub sumStatistic()
        Dim totalCount, maxCount As Long
		' minSum starts at 279 and maxSum at 0 so the first draw sets both records. minCount is
		' the year counter, running from 1976 through 2026.
		Dim maxSum, minSum, sum, i, minCount As Short
		maxSum = 0
		minSum = 279
		totalCount = 0
		minCount = 1976
		sum = 0
		' Cleared so that a cancel from an earlier run does not stop this one at once.
		cancelGeneration = False
        
		initStatusBar()
		' maxCount serves as the denominator for both the bar percentages and the status bar
		' progress.
		maxCount = Frm1.totalNumberOfDraws("1_36")

		startTime = Now
		Me.rtbStatistic.Text = "計算中" & vbCrLf
		' Stops after 2026 or once cancelGeneration is set. The inner loop also checks the flag,
		' so a cancel takes effect before the next draw rather than at the end of the year.
		Do Until minCount > 2026 Or cancelGeneration = True
            ' numberDraw is then read as the number of rows of six numbers in ResultPassArray for
            ' this year. A year with zero rows is skipped.
            Frm1.loadpass(minCount, ResultPassArray, numberDraw, "SORT")
			i = 1
			If numberDraw > 0 Then
				Do Until i > numberDraw Or cancelGeneration = True
					grpSource.Text = CStr(minCount) & "年" & Format(i, "000") & "期"
					showSourceGroup(ResultPassArray, i, 1, 6)
					' Adds up the six columns of row i.
					sum = ResultPassArray(i, 1) + ResultPassArray(i, 2) + ResultPassArray(i, 3)
					sum = sum + (ResultPassArray(i, 4) + ResultPassArray(i, 5) + ResultPassArray(i, 6))
					' Each draw counts twice: once at its full sum and once at its last digit. A
					' sum of 137 adds one to slot 137 and one to slot 7. The bar chart only reads
					' slots 21 and up, so it never picks up the last-digit counts in slots 0 to 9.
					sumArray(sum) = sumArray(sum) + 1
					sumArray(sum Mod 10) = sumArray(sum Mod 10) + 1
					updateSumCount()
					updateBarChart(maxCount)
					' The <= and >= comparisons mean an equal sum also rewrites the record label.
					If sum <= minSum Then
						minSum = sum
						lblMin.Text = "最低總和記錄: " & CStr(minSum)
					End If
					If sum >= maxSum Then
						maxSum = sum
						lblMax.Text = "最高總和記錄: " & CStr(maxSum)
					End If
					' totalCount counts draws across all years and drives the status bar against
					' maxCount.
					totalCount = totalCount + 1
					updateStatusBar("計算中: ", totalCount, maxCount, "次")
                    ' Reset for the next draw, although the next draw recomputes sum from scratch
                    ' anyway.
                    sum = 0
					i = i + 1
				Loop 
			End If
			minCount = minCount + 1
		Loop 
		' grpSource.Text still shows the last draw processed, so the message names where the tally
		' stopped. This must run before grpSource is cleared further down.
		If sumArray(279) = 0 Then
			Me.rtbStatistic.Text = "到 '" & Me.grpSource.Text & "' 為止! " & vbCrLf & "未有總和279出現過!"
		Else
			Me.rtbStatistic.Text = "到 '" & Me.grpSource.Text & "' 為止! " & vbCrLf & "有" & CStr(sumArray(279)) & "次總和279出現過!" & vbCrLf
		End If
		' The cancel or completion line goes above the existing message. On cancel, Frm1.colorText
		' colors that line red.
		If cancelGeneration = True Then
			Me.rtbStatistic.Text = "計算被取消了..." & vbCrLf & Me.rtbStatistic.Text
            Frm1.colorText(Me.rtbStatistic, "計算被取消了...", System.Drawing.Color.Red)
		Else
			Me.rtbStatistic.Text = "計算完成!" & vbCrLf & Me.rtbStatistic.Text
		End If
        ' Cleanup after the run: the shown numbers and the source caption are cleared, the run
        ' controls are disabled, the status bar is reset and focus moves to the exit button.
        clearBalls()
		Me.grpSource.Text = ""
		Me.chkShowBallEffect.Enabled = False
		Me.cmdPause.Enabled = False
		Me.cmdCancel.Enabled = False
        resetStatusBar()
        Me.cmdExit.Focus()
	End Sub
End Class
