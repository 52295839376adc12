Partial Public Class frmSumStatistic
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Refreshes the statistics labels from sumArray. Slots 0 to 9 feed the ten digit labels, and
	''' slots 21 to 279 feed the 259 combination labels. No other slot is read here. Each label
	''' shows its own count. It is red when that count equals the largest count in its own group,
	''' and black otherwise.
	''' </summary>
	Private Sub updateSumCount()
		' j only runs as high as 279, which fits easily in Short.
		Dim j As Short
		' MaxCount and MinCount are Short, so a count above 32767 cannot be held here.
		Dim MaxCount As Short
		' MinCount is written only by the digit loop and read only by the ten digit blocks, so
		' renaming it or changing its type touches just that loop and those blocks.
		Dim MinCount As Short
		
		' Both maxima start at 0, so neither can end below 0. When every count in a group is 0,
		' the maximum stays 0 and every label in that group is painted red.
		MaxCount = 0
		' Both maxima are locals, so each call ranks the counts afresh from whatever sumArray
		' holds right now, and nothing from an earlier refresh carries into this one.
		MinCount = 0
		
		'   計算組合的統計資料
		For j = 21 To 279
			' Strict greater-than keeps the first slot found on a tie, but only the value is kept.
			' All tied slots are therefore marked red later on. Example: counts 4, 7, 7 in slots
			' 21 to 23, with the rest lower, give MaxCount 7, and both lblSum22 and lblSum23 turn
			' red.
			If sumArray(j) > MaxCount Then
				' The running value only rises, so after the loop it is the top count in slots 21
				' to 279. Trace: counts 0, 3, 1, 9, 9 met in that order move MaxCount from 0 to 3,
				' then to 9, and the second 9 leaves it at 9. If sumArray cannot supply one of
				' these slots, the failure happens in this loop, before any label is touched, so
				' the form keeps what the previous call drew.
				MaxCount = sumArray(j)
			End If
		Next 
		'   計算總和的統計資料
		For j = 0 To 9
			' MinCount ends up holding the largest count among slots 0 to 9, by the same rule
			' MaxCount uses for the combinations. Example: counts 3, 5, 5, 2 in slots 1 to 4 and 0
			' elsewhere give MinCount 5, so lblSum_2 and lblSum_3 turn red.
			If sumArray(j) > MinCount Then
				' Because the running value starts at 0, counts below 0 never lower it. If all ten
				' digit counts were negative, MinCount would stay 0, no digit label would equal
				' it, and all ten digit labels would be black.
				MinCount = sumArray(j)
			End If
		Next
		
		' Both loops must finish before any label is coloured, because every colour test compares
		' against the final maximum of its group. Only the combination maximum is shown as text;
		' the digit maximum is used for colouring alone.
		lblMaxCount.Text = "最多出現次數: " & CStr(MaxCount)
		' Digit labels are compared with MinCount and never with MaxCount, so the two groups are
		' ranked separately. Both branches set the colour on every call, so a label left red by an
		' earlier call turns black once its count is no longer the maximum.
		If sumArray(1) = MinCount Then
			' Equality with the group's top value is the whole test. That top value is at least as
			' large as every count in the group, so being equal to it means being tied for first.
			' Example: slot 1 holds 6 and no other digit slot exceeds 6, so MinCount is 6 and
			' lblSum_1 turns red.
			lblSum_1.ForeColor = System.Drawing.Color.Red
		Else
			' Example: slot 1 holds 4 while slot 7 holds 6, so MinCount is 6, the comparison
			' fails, and lblSum_1 is painted black here.
			lblSum_1.ForeColor = System.Drawing.Color.Black
		End If
		' A label and its slot share the number in the name, so lblSum_1 shows sumArray(1).
		lblSum_1.Text = CStr(sumArray(1))
		
		' A digit count that happens to equal the combination maximum does not make its label red.
		' Example: sumArray(2) is 9, MaxCount is 9 and MinCount is 6, so lblSum_2 stays black,
		' since only MinCount is checked in the digit blocks.
		If sumArray(2) = MinCount Then
			lblSum_2.ForeColor = System.Drawing.Color.Red
		Else
			lblSum_2.ForeColor = System.Drawing.Color.Black
		End If
		' Colour and text are separate property writes that do not depend on each other, so
		' swapping this line with the If block above gives the same end state.
		lblSum_2.Text = CStr(sumArray(2))

		' Example of a three-way tie: counts of 8 in slots 3, 5 and 9, with every other digit slot
		' lower, give MinCount 8 and turn lblSum_3, lblSum_5 and lblSum_9 red.
		If sumArray(3) = MinCount Then
			lblSum_3.ForeColor = System.Drawing.Color.Red
		Else
			lblSum_3.ForeColor = System.Drawing.Color.Black
		End If
		' The digit label shows only the bare count produced by CStr, with no caption in front,
		' unlike lblMaxCount above.
		lblSum_3.Text = CStr(sumArray(3))

		' Example: counts of 2 in slots 1 to 4 and 0 in the rest give MinCount 2, so lblSum_1 to
		' lblSum_4 are red, and lblSum_5 to lblSum_9 and lblSum_0 are black.
		If sumArray(4) = MinCount Then
			lblSum_4.ForeColor = System.Drawing.Color.Red
		Else
			lblSum_4.ForeColor = System.Drawing.Color.Black
		End If
		' After this line lblSum_4 shows sumArray(4) exactly as it stood when the colour was
		' chosen, because nothing in this method writes to sumArray.
		lblSum_4.Text = CStr(sumArray(4))

		' The pairing of lblSum_5 with slot 5 exists only in the four lines of this block.
		' Pointing a label at another slot means changing the condition, both colour lines and the
		' text line together.
		If sumArray(5) = MinCount Then
			lblSum_5.ForeColor = System.Drawing.Color.Red
		Else
			lblSum_5.ForeColor = System.Drawing.Color.Black
		End If
		lblSum_5.Text = CStr(sumArray(5))

		' No digit block reads MaxCount, so even a very large count in a combination slot such as
		' 150 changes neither the colour nor the text of lblSum_6.
		If sumArray(6) = MinCount Then
			lblSum_6.ForeColor = System.Drawing.Color.Red
		Else
			lblSum_6.ForeColor = System.Drawing.Color.Black
		End If
		lblSum_6.Text = CStr(sumArray(6))

		' Example: slot 7 was the lone top digit with 11 on the last call, and slot 2 has since
		' reached 12. This block now takes the Else branch and lblSum_7 turns black, while
		' lblSum_2 has already turned red above.
		If sumArray(7) = MinCount Then
			lblSum_7.ForeColor = System.Drawing.Color.Red
		Else
			lblSum_7.ForeColor = System.Drawing.Color.Black
		End If
		lblSum_7.Text = CStr(sumArray(7))

		' Example: a count of 1 in slot 8 and 0 in every other slot from 0 to 9 gives MinCount 1.
		' lblSum_8 is then the only red digit label, and the other nine show 0 in black.
		If sumArray(8) = MinCount Then
			lblSum_8.ForeColor = System.Drawing.Color.Red
		Else
			lblSum_8.ForeColor = System.Drawing.Color.Black
		End If
		lblSum_8.Text = CStr(sumArray(8))

		If sumArray(9) = MinCount Then
			lblSum_9.ForeColor = System.Drawing.Color.Red
		Else
			lblSum_9.ForeColor = System.Drawing.Color.Black
		End If
		lblSum_9.Text = CStr(sumArray(9))

		' Slot 0 is handled last. Each block stands alone, so the order of the blocks does not
		' change the result.
		If sumArray(0) = MinCount Then
			' Slot 0 takes part in the digit loop like the other nine. Example: slot 0 holds 10
			' and slots 1 to 9 all hold 7, so MinCount is 10 and lblSum_0 is the only red digit
			' label.
			lblSum_0.ForeColor = System.Drawing.Color.Red
		Else
			lblSum_0.ForeColor = System.Drawing.Color.Black
		End If
		' After this line all ten digit labels have a fresh colour and text. None of the
		' combination labels has been touched yet, so they keep the previous call's state until
		' their blocks below run.
		lblSum_0.Text = CStr(sumArray(0))

		' From here on the labels are compared with MaxCount. lblSumN always reads sumArray(N) for
		' N from 21 to 279. The loop range above and these blocks must cover the same slots. If
		' the loop read a slot that has no block here, the maximum could come from a slot with no
		' label, and no visible label would be red.
		If sumArray(21) = MaxCount Then
			' Example with MaxCount 15: sumArray(21) at 15 turns lblSum21 red and it shows 15,
			' while a count of 14 shows 14 in black.
			lblSum21.ForeColor = System.Drawing.Color.Red
		Else
			lblSum21.ForeColor = System.Drawing.Color.Black
		End If
		lblSum21.Text = CStr(sumArray(21))

		If sumArray(22) = MaxCount Then
			' Unless every count in slots 21 to 279 is below 0, at least one combination block
			' finds a match. When the top count is above 0, MaxCount was copied from one of these
			' same slots. When the top count is 0, each slot holding 0 matches.
			lblSum22.ForeColor = System.Drawing.Color.Red
		Else
			lblSum22.ForeColor = System.Drawing.Color.Black
		End If
		lblSum22.Text = CStr(sumArray(22))

		If sumArray(23) = MaxCount Then
			lblSum23.ForeColor = System.Drawing.Color.Red
		Else
			lblSum23.ForeColor = System.Drawing.Color.Black
		End If
		lblSum23.Text = CStr(sumArray(23))

		If sumArray(24) = MaxCount Then
			lblSum24.ForeColor = System.Drawing.Color.Red
		Else
			lblSum24.ForeColor = System.Drawing.Color.Black
		End If
		lblSum24.Text = CStr(sumArray(24))

		If sumArray(25) = MaxCount Then
			lblSum25.ForeColor = System.Drawing.Color.Red
		Else
			lblSum25.ForeColor = System.Drawing.Color.Black
		End If
		lblSum25.Text = CStr(sumArray(25))

		If sumArray(26) = MaxCount Then
			lblSum26.ForeColor = System.Drawing.Color.Red
		Else
			lblSum26.ForeColor = System.Drawing.Color.Black
		End If
		lblSum26.Text = CStr(sumArray(26))

		If sumArray(27) = MaxCount Then
			lblSum27.ForeColor = System.Drawing.Color.Red
		Else
			lblSum27.ForeColor = System.Drawing.Color.Black
		End If
		lblSum27.Text = CStr(sumArray(27))

		If sumArray(28) = MaxCount Then
			lblSum28.ForeColor = System.Drawing.Color.Red
		Else
			lblSum28.ForeColor = System.Drawing.Color.Black
		End If
		lblSum28.Text = CStr(sumArray(28))

		If sumArray(29) = MaxCount Then
			lblSum29.ForeColor = System.Drawing.Color.Red
		Else
			lblSum29.ForeColor = System.Drawing.Color.Black
		End If
		lblSum29.Text = CStr(sumArray(29))

		' The combination maximum ignores slots 0 to 9. Example: sumArray(5) at 50, with every
		' combination count at most 12, still gives MaxCount 12, so lblSum30 turns red only if
		' slot 30 holds 12.
		If sumArray(30) = MaxCount Then
			lblSum30.ForeColor = System.Drawing.Color.Red
		Else
			lblSum30.ForeColor = System.Drawing.Color.Black
		End If
		lblSum30.Text = CStr(sumArray(30))

		If sumArray(31) = MaxCount Then
			lblSum31.ForeColor = System.Drawing.Color.Red
		Else
			lblSum31.ForeColor = System.Drawing.Color.Black
		End If
		lblSum31.Text = CStr(sumArray(31))

		If sumArray(32) = MaxCount Then
			lblSum32.ForeColor = System.Drawing.Color.Red
		Else
			lblSum32.ForeColor = System.Drawing.Color.Black
		End If
		lblSum32.Text = CStr(sumArray(32))

		If sumArray(33) = MaxCount Then
			lblSum33.ForeColor = System.Drawing.Color.Red
		Else
			lblSum33.ForeColor = System.Drawing.Color.Black
		End If
		lblSum33.Text = CStr(sumArray(33))

		If sumArray(34) = MaxCount Then
			lblSum34.ForeColor = System.Drawing.Color.Red
		Else
			lblSum34.ForeColor = System.Drawing.Color.Black
		End If
		lblSum34.Text = CStr(sumArray(34))

		If sumArray(35) = MaxCount Then
			lblSum35.ForeColor = System.Drawing.Color.Red
		Else
			lblSum35.ForeColor = System.Drawing.Color.Black
		End If
		lblSum35.Text = CStr(sumArray(35))

		If sumArray(36) = MaxCount Then
			lblSum36.ForeColor = System.Drawing.Color.Red
		Else
			lblSum36.ForeColor = System.Drawing.Color.Black
		End If
		lblSum36.Text = CStr(sumArray(36))

		If sumArray(37) = MaxCount Then
			lblSum37.ForeColor = System.Drawing.Color.Red
		Else
			lblSum37.ForeColor = System.Drawing.Color.Black
		End If
		lblSum37.Text = CStr(sumArray(37))

		If sumArray(38) = MaxCount Then
			lblSum38.ForeColor = System.Drawing.Color.Red
		Else
			lblSum38.ForeColor = System.Drawing.Color.Black
		End If
		lblSum38.Text = CStr(sumArray(38))

		' Example of a tie far apart: slots 39 and 270 both hold 12 and the rest are lower. The
		' loop first reaches 12 at slot 39 and keeps it through slot 270, so lblSum39 here and
		' lblSum270 further down are both red.
		If sumArray(39) = MaxCount Then
			lblSum39.ForeColor = System.Drawing.Color.Red
		Else
			lblSum39.ForeColor = System.Drawing.Color.Black
		End If
		lblSum39.Text = CStr(sumArray(39))

		If sumArray(40) = MaxCount Then
			lblSum40.ForeColor = System.Drawing.Color.Red
		Else
			lblSum40.ForeColor = System.Drawing.Color.Black
		End If
		' The text write does not depend on the colour test, so lblSum40 shows its current count
		' whatever it is, including a count below 0.
		lblSum40.Text = CStr(sumArray(40))

		If sumArray(41) = MaxCount Then
			lblSum41.ForeColor = System.Drawing.Color.Red
		Else
			lblSum41.ForeColor = System.Drawing.Color.Black
		End If
		lblSum41.Text = CStr(sumArray(41))

		If sumArray(42) = MaxCount Then
			lblSum42.ForeColor = System.Drawing.Color.Red
		Else
			lblSum42.ForeColor = System.Drawing.Color.Black
		End If
		lblSum42.Text = CStr(sumArray(42))

		If sumArray(43) = MaxCount Then
			lblSum43.ForeColor = System.Drawing.Color.Red
		Else
			lblSum43.ForeColor = System.Drawing.Color.Black
		End If
		lblSum43.Text = CStr(sumArray(43))

		If sumArray(44) = MaxCount Then
			lblSum44.ForeColor = System.Drawing.Color.Red
		Else
			lblSum44.ForeColor = System.Drawing.Color.Black
		End If
		lblSum44.Text = CStr(sumArray(44))

		If sumArray(45) = MaxCount Then
			lblSum45.ForeColor = System.Drawing.Color.Red
		Else
			lblSum45.ForeColor = System.Drawing.Color.Black
		End If
		lblSum45.Text = CStr(sumArray(45))

		If sumArray(46) = MaxCount Then
			lblSum46.ForeColor = System.Drawing.Color.Red
		Else
			lblSum46.ForeColor = System.Drawing.Color.Black
		End If
		lblSum46.Text = CStr(sumArray(46))

		If sumArray(47) = MaxCount Then
			lblSum47.ForeColor = System.Drawing.Color.Red
		Else
			lblSum47.ForeColor = System.Drawing.Color.Black
		End If
		lblSum47.Text = CStr(sumArray(47))

		If sumArray(48) = MaxCount Then
			lblSum48.ForeColor = System.Drawing.Color.Red
		Else
			lblSum48.ForeColor = System.Drawing.Color.Black
		End If
		lblSum48.Text = CStr(sumArray(48))

		If sumArray(49) = MaxCount Then
			lblSum49.ForeColor = System.Drawing.Color.Red
		Else
			lblSum49.ForeColor = System.Drawing.Color.Black
		End If
		lblSum49.Text = CStr(sumArray(49))

		If sumArray(50) = MaxCount Then
			lblSum50.ForeColor = System.Drawing.Color.Red
		Else
			lblSum50.ForeColor = System.Drawing.Color.Black
		End If
		lblSum50.Text = CStr(sumArray(50))

		If sumArray(51) = MaxCount Then
			lblSum51.ForeColor = System.Drawing.Color.Red
		Else
			lblSum51.ForeColor = System.Drawing.Color.Black
		End If
		lblSum51.Text = CStr(sumArray(51))

		' Each block does one colour write and one text write whether or not the count changed
		' since the last call. A full refresh therefore makes 269 of each across the digit and
		' combination labels.
		If sumArray(52) = MaxCount Then
			lblSum52.ForeColor = System.Drawing.Color.Red
		Else
			lblSum52.ForeColor = System.Drawing.Color.Black
		End If
		lblSum52.Text = CStr(sumArray(52))

		If sumArray(53) = MaxCount Then
			lblSum53.ForeColor = System.Drawing.Color.Red
		Else
			lblSum53.ForeColor = System.Drawing.Color.Black
		End If
		lblSum53.Text = CStr(sumArray(53))

		If sumArray(54) = MaxCount Then
			lblSum54.ForeColor = System.Drawing.Color.Red
		Else
			lblSum54.ForeColor = System.Drawing.Color.Black
		End If
		lblSum54.Text = CStr(sumArray(54))

		If sumArray(55) = MaxCount Then
			lblSum55.ForeColor = System.Drawing.Color.Red
		Else
			lblSum55.ForeColor = System.Drawing.Color.Black
		End If
		lblSum55.Text = CStr(sumArray(55))

		If sumArray(56) = MaxCount Then
			lblSum56.ForeColor = System.Drawing.Color.Red
		Else
			lblSum56.ForeColor = System.Drawing.Color.Black
		End If
		lblSum56.Text = CStr(sumArray(56))

		If sumArray(57) = MaxCount Then
			lblSum57.ForeColor = System.Drawing.Color.Red
		Else
			lblSum57.ForeColor = System.Drawing.Color.Black
		End If
		lblSum57.Text = CStr(sumArray(57))

		If sumArray(58) = MaxCount Then
			lblSum58.ForeColor = System.Drawing.Color.Red
		Else
			lblSum58.ForeColor = System.Drawing.Color.Black
		End If
		lblSum58.Text = CStr(sumArray(58))

		If sumArray(59) = MaxCount Then
			lblSum59.ForeColor = System.Drawing.Color.Red
		Else
			lblSum59.ForeColor = System.Drawing.Color.Black
		End If
		lblSum59.Text = CStr(sumArray(59))

		' The test is exact equality, so a count one below the top, such as 19 against a MaxCount
		' of 20, is painted black like any other lower count.
		If sumArray(60) = MaxCount Then
			lblSum60.ForeColor = System.Drawing.Color.Red
		Else
			lblSum60.ForeColor = System.Drawing.Color.Black
		End If
		lblSum60.Text = CStr(sumArray(60))

		If sumArray(61) = MaxCount Then
			lblSum61.ForeColor = System.Drawing.Color.Red
		Else
			lblSum61.ForeColor = System.Drawing.Color.Black
		End If
		lblSum61.Text = CStr(sumArray(61))

		If sumArray(62) = MaxCount Then
			lblSum62.ForeColor = System.Drawing.Color.Red
		Else
			lblSum62.ForeColor = System.Drawing.Color.Black
		End If
		lblSum62.Text = CStr(sumArray(62))

		If sumArray(63) = MaxCount Then
			lblSum63.ForeColor = System.Drawing.Color.Red
		Else
			lblSum63.ForeColor = System.Drawing.Color.Black
		End If
		lblSum63.Text = CStr(sumArray(63))

		If sumArray(64) = MaxCount Then
			lblSum64.ForeColor = System.Drawing.Color.Red
		Else
			lblSum64.ForeColor = System.Drawing.Color.Black
		End If
		lblSum64.Text = CStr(sumArray(64))

		If sumArray(65) = MaxCount Then
			lblSum65.ForeColor = System.Drawing.Color.Red
		Else
			lblSum65.ForeColor = System.Drawing.Color.Black
		End If
		lblSum65.Text = CStr(sumArray(65))

		If sumArray(66) = MaxCount Then
			lblSum66.ForeColor = System.Drawing.Color.Red
		Else
			lblSum66.ForeColor = System.Drawing.Color.Black
		End If
		lblSum66.Text = CStr(sumArray(66))

		If sumArray(67) = MaxCount Then
			lblSum67.ForeColor = System.Drawing.Color.Red
		Else
			lblSum67.ForeColor = System.Drawing.Color.Black
		End If
		lblSum67.Text = CStr(sumArray(67))

		If sumArray(68) = MaxCount Then
			lblSum68.ForeColor = System.Drawing.Color.Red
		Else
			lblSum68.ForeColor = System.Drawing.Color.Black
		End If
		lblSum68.Text = CStr(sumArray(68))

		If sumArray(69) = MaxCount Then
			lblSum69.ForeColor = System.Drawing.Color.Red
		Else
			lblSum69.ForeColor = System.Drawing.Color.Black
		End If
		lblSum69.Text = CStr(sumArray(69))

		If sumArray(70) = MaxCount Then
			lblSum70.ForeColor = System.Drawing.Color.Red
		Else
			lblSum70.ForeColor = System.Drawing.Color.Black
		End If
		lblSum70.Text = CStr(sumArray(70))

		If sumArray(71) = MaxCount Then
			lblSum71.ForeColor = System.Drawing.Color.Red
		Else
			lblSum71.ForeColor = System.Drawing.Color.Black
		End If
		lblSum71.Text = CStr(sumArray(71))

		If sumArray(72) = MaxCount Then
			lblSum72.ForeColor = System.Drawing.Color.Red
		Else
			lblSum72.ForeColor = System.Drawing.Color.Black
		End If
		lblSum72.Text = CStr(sumArray(72))

		' Example: a count of 5 in slot 73 and 4 in every other slot from 21 to 279 gives MaxCount
		' 5. lblSum73 is red, and the other 258 combination labels are black.
		If sumArray(73) = MaxCount Then
			lblSum73.ForeColor = System.Drawing.Color.Red
		Else
			lblSum73.ForeColor = System.Drawing.Color.Black
		End If
		lblSum73.Text = CStr(sumArray(73))

		If sumArray(74) = MaxCount Then
			lblSum74.ForeColor = System.Drawing.Color.Red
		Else
			lblSum74.ForeColor = System.Drawing.Color.Black
		End If
		lblSum74.Text = CStr(sumArray(74))

		If sumArray(75) = MaxCount Then
			lblSum75.ForeColor = System.Drawing.Color.Red
		Else
			lblSum75.ForeColor = System.Drawing.Color.Black
		End If
		lblSum75.Text = CStr(sumArray(75))

		If sumArray(76) = MaxCount Then
			lblSum76.ForeColor = System.Drawing.Color.Red
		Else
			lblSum76.ForeColor = System.Drawing.Color.Black
		End If
		lblSum76.Text = CStr(sumArray(76))

		If sumArray(77) = MaxCount Then
			lblSum77.ForeColor = System.Drawing.Color.Red
		Else
			lblSum77.ForeColor = System.Drawing.Color.Black
		End If
		lblSum77.Text = CStr(sumArray(77))

		If sumArray(78) = MaxCount Then
			lblSum78.ForeColor = System.Drawing.Color.Red
		Else
			lblSum78.ForeColor = System.Drawing.Color.Black
		End If
		lblSum78.Text = CStr(sumArray(78))

		If sumArray(79) = MaxCount Then
			lblSum79.ForeColor = System.Drawing.Color.Red
		Else
			lblSum79.ForeColor = System.Drawing.Color.Black
		End If
		lblSum79.Text = CStr(sumArray(79))

		If sumArray(80) = MaxCount Then
			lblSum80.ForeColor = System.Drawing.Color.Red
		Else
			lblSum80.ForeColor = System.Drawing.Color.Black
		End If
		lblSum80.Text = CStr(sumArray(80))

		If sumArray(81) = MaxCount Then
			lblSum81.ForeColor = System.Drawing.Color.Red
		Else
			lblSum81.ForeColor = System.Drawing.Color.Black
		End If
		lblSum81.Text = CStr(sumArray(81))

		If sumArray(82) = MaxCount Then
			lblSum82.ForeColor = System.Drawing.Color.Red
		Else
			lblSum82.ForeColor = System.Drawing.Color.Black
		End If
		lblSum82.Text = CStr(sumArray(82))

		If sumArray(83) = MaxCount Then
			lblSum83.ForeColor = System.Drawing.Color.Red
		Else
			lblSum83.ForeColor = System.Drawing.Color.Black
		End If
		lblSum83.Text = CStr(sumArray(83))

		If sumArray(84) = MaxCount Then
			lblSum84.ForeColor = System.Drawing.Color.Red
		Else
			lblSum84.ForeColor = System.Drawing.Color.Black
		End If
		lblSum84.Text = CStr(sumArray(84))

		If sumArray(85) = MaxCount Then
			lblSum85.ForeColor = System.Drawing.Color.Red
		Else
			lblSum85.ForeColor = System.Drawing.Color.Black
		End If
		lblSum85.Text = CStr(sumArray(85))

		If sumArray(86) = MaxCount Then
			lblSum86.ForeColor = System.Drawing.Color.Red
		Else
			lblSum86.ForeColor = System.Drawing.Color.Black
		End If
		lblSum86.Text = CStr(sumArray(86))

		If sumArray(87) = MaxCount Then
			lblSum87.ForeColor = System.Drawing.Color.Red
		Else
			lblSum87.ForeColor = System.Drawing.Color.Black
		End If
		lblSum87.Text = CStr(sumArray(87))

		If sumArray(88) = MaxCount Then
			lblSum88.ForeColor = System.Drawing.Color.Red
		Else
			lblSum88.ForeColor = System.Drawing.Color.Black
		End If
		lblSum88.Text = CStr(sumArray(88))

		If sumArray(89) = MaxCount Then
			lblSum89.ForeColor = System.Drawing.Color.Red
		Else
			lblSum89.ForeColor = System.Drawing.Color.Black
		End If
		lblSum89.Text = CStr(sumArray(89))

		' Within this method nothing writes to sumArray, so the number written to lblSum90 below
		' is the same value that decided its colour here.
		If sumArray(90) = MaxCount Then
			lblSum90.ForeColor = System.Drawing.Color.Red
		Else
			lblSum90.ForeColor = System.Drawing.Color.Black
		End If
		lblSum90.Text = CStr(sumArray(90))

		If sumArray(91) = MaxCount Then
			lblSum91.ForeColor = System.Drawing.Color.Red
		Else
			lblSum91.ForeColor = System.Drawing.Color.Black
		End If
		lblSum91.Text = CStr(sumArray(91))

		If sumArray(92) = MaxCount Then
			lblSum92.ForeColor = System.Drawing.Color.Red
		Else
			lblSum92.ForeColor = System.Drawing.Color.Black
		End If
		lblSum92.Text = CStr(sumArray(92))

		If sumArray(93) = MaxCount Then
			lblSum93.ForeColor = System.Drawing.Color.Red
		Else
			lblSum93.ForeColor = System.Drawing.Color.Black
		End If
		lblSum93.Text = CStr(sumArray(93))

		If sumArray(94) = MaxCount Then
			lblSum94.ForeColor = System.Drawing.Color.Red
		Else
			lblSum94.ForeColor = System.Drawing.Color.Black
		End If
		lblSum94.Text = CStr(sumArray(94))

		If sumArray(95) = MaxCount Then
			lblSum95.ForeColor = System.Drawing.Color.Red
		Else
			lblSum95.ForeColor = System.Drawing.Color.Black
		End If
		lblSum95.Text = CStr(sumArray(95))

		If sumArray(96) = MaxCount Then
			lblSum96.ForeColor = System.Drawing.Color.Red
		Else
			lblSum96.ForeColor = System.Drawing.Color.Black
		End If
		lblSum96.Text = CStr(sumArray(96))

		If sumArray(97) = MaxCount Then
			lblSum97.ForeColor = System.Drawing.Color.Red
		Else
			lblSum97.ForeColor = System.Drawing.Color.Black
		End If
		lblSum97.Text = CStr(sumArray(97))

		If sumArray(98) = MaxCount Then
			lblSum98.ForeColor = System.Drawing.Color.Red
		Else
			lblSum98.ForeColor = System.Drawing.Color.Black
		End If
		lblSum98.Text = CStr(sumArray(98))

		If sumArray(99) = MaxCount Then
			lblSum99.ForeColor = System.Drawing.Color.Red
		Else
			lblSum99.ForeColor = System.Drawing.Color.Black
		End If
		lblSum99.Text = CStr(sumArray(99))

		If sumArray(100) = MaxCount Then
			lblSum100.ForeColor = System.Drawing.Color.Red
		Else
			lblSum100.ForeColor = System.Drawing.Color.Black
		End If
		lblSum100.Text = CStr(sumArray(100))

		If sumArray(101) = MaxCount Then
			lblSum101.ForeColor = System.Drawing.Color.Red
		Else
			lblSum101.ForeColor = System.Drawing.Color.Black
		End If
		lblSum101.Text = CStr(sumArray(101))

		If sumArray(102) = MaxCount Then
			lblSum102.ForeColor = System.Drawing.Color.Red
		Else
			lblSum102.ForeColor = System.Drawing.Color.Black
		End If
		lblSum102.Text = CStr(sumArray(102))

		If sumArray(103) = MaxCount Then
			lblSum103.ForeColor = System.Drawing.Color.Red
		Else
			lblSum103.ForeColor = System.Drawing.Color.Black
		End If
		lblSum103.Text = CStr(sumArray(103))

		If sumArray(104) = MaxCount Then
			lblSum104.ForeColor = System.Drawing.Color.Red
		Else
			lblSum104.ForeColor = System.Drawing.Color.Black
		End If
		lblSum104.Text = CStr(sumArray(104))

		If sumArray(105) = MaxCount Then
			lblSum105.ForeColor = System.Drawing.Color.Red
		Else
			lblSum105.ForeColor = System.Drawing.Color.Black
		End If
		lblSum105.Text = CStr(sumArray(105))

		If sumArray(106) = MaxCount Then
			lblSum106.ForeColor = System.Drawing.Color.Red
		Else
			lblSum106.ForeColor = System.Drawing.Color.Black
		End If
		lblSum106.Text = CStr(sumArray(106))

		If sumArray(107) = MaxCount Then
			lblSum107.ForeColor = System.Drawing.Color.Red
		Else
			lblSum107.ForeColor = System.Drawing.Color.Black
		End If
		lblSum107.Text = CStr(sumArray(107))

		If sumArray(108) = MaxCount Then
			lblSum108.ForeColor = System.Drawing.Color.Red
		Else
			lblSum108.ForeColor = System.Drawing.Color.Black
		End If
		lblSum108.Text = CStr(sumArray(108))

		If sumArray(109) = MaxCount Then
			lblSum109.ForeColor = System.Drawing.Color.Red
		Else
			lblSum109.ForeColor = System.Drawing.Color.Black
		End If
		lblSum109.Text = CStr(sumArray(109))

		If sumArray(110) = MaxCount Then
			lblSum110.ForeColor = System.Drawing.Color.Red
		Else
			lblSum110.ForeColor = System.Drawing.Color.Black
		End If
		lblSum110.Text = CStr(sumArray(110))

		If sumArray(111) = MaxCount Then
			lblSum111.ForeColor = System.Drawing.Color.Red
		Else
			lblSum111.ForeColor = System.Drawing.Color.Black
		End If
		lblSum111.Text = CStr(sumArray(111))

		' Nothing links lblSum112 to lblSum111 or lblSum113. Each block reads only its own slot
		' and the shared MaxCount, so a block can be edited without changing any other label's
		' result.
		If sumArray(112) = MaxCount Then
			lblSum112.ForeColor = System.Drawing.Color.Red
		Else
			lblSum112.ForeColor = System.Drawing.Color.Black
		End If
		lblSum112.Text = CStr(sumArray(112))

		If sumArray(113) = MaxCount Then
			lblSum113.ForeColor = System.Drawing.Color.Red
		Else
			lblSum113.ForeColor = System.Drawing.Color.Black
		End If
		lblSum113.Text = CStr(sumArray(113))

		If sumArray(114) = MaxCount Then
			lblSum114.ForeColor = System.Drawing.Color.Red
		Else
			lblSum114.ForeColor = System.Drawing.Color.Black
		End If
		lblSum114.Text = CStr(sumArray(114))

		If sumArray(115) = MaxCount Then
			lblSum115.ForeColor = System.Drawing.Color.Red
		Else
			lblSum115.ForeColor = System.Drawing.Color.Black
		End If
		lblSum115.Text = CStr(sumArray(115))

		If sumArray(116) = MaxCount Then
			lblSum116.ForeColor = System.Drawing.Color.Red
		Else
			lblSum116.ForeColor = System.Drawing.Color.Black
		End If
		lblSum116.Text = CStr(sumArray(116))

		If sumArray(117) = MaxCount Then
			lblSum117.ForeColor = System.Drawing.Color.Red
		Else
			lblSum117.ForeColor = System.Drawing.Color.Black
		End If
		lblSum117.Text = CStr(sumArray(117))

		If sumArray(118) = MaxCount Then
			lblSum118.ForeColor = System.Drawing.Color.Red
		Else
			lblSum118.ForeColor = System.Drawing.Color.Black
		End If
		lblSum118.Text = CStr(sumArray(118))

		If sumArray(119) = MaxCount Then
			lblSum119.ForeColor = System.Drawing.Color.Red
		Else
			lblSum119.ForeColor = System.Drawing.Color.Black
		End If
		lblSum119.Text = CStr(sumArray(119))

		If sumArray(120) = MaxCount Then
			lblSum120.ForeColor = System.Drawing.Color.Red
		Else
			lblSum120.ForeColor = System.Drawing.Color.Black
		End If
		lblSum120.Text = CStr(sumArray(120))

		If sumArray(121) = MaxCount Then
			lblSum121.ForeColor = System.Drawing.Color.Red
		Else
			lblSum121.ForeColor = System.Drawing.Color.Black
		End If
		lblSum121.Text = CStr(sumArray(121))

		If sumArray(122) = MaxCount Then
			lblSum122.ForeColor = System.Drawing.Color.Red
		Else
			lblSum122.ForeColor = System.Drawing.Color.Black
		End If
		lblSum122.Text = CStr(sumArray(122))

		If sumArray(123) = MaxCount Then
			lblSum123.ForeColor = System.Drawing.Color.Red
		Else
			lblSum123.ForeColor = System.Drawing.Color.Black
		End If
		lblSum123.Text = CStr(sumArray(123))

		If sumArray(124) = MaxCount Then
			lblSum124.ForeColor = System.Drawing.Color.Red
		Else
			lblSum124.ForeColor = System.Drawing.Color.Black
		End If
		lblSum124.Text = CStr(sumArray(124))

		If sumArray(125) = MaxCount Then
			lblSum125.ForeColor = System.Drawing.Color.Red
		Else
			lblSum125.ForeColor = System.Drawing.Color.Black
		End If
		lblSum125.Text = CStr(sumArray(125))

		If sumArray(126) = MaxCount Then
			lblSum126.ForeColor = System.Drawing.Color.Red
		Else
			lblSum126.ForeColor = System.Drawing.Color.Black
		End If
		lblSum126.Text = CStr(sumArray(126))

		If sumArray(127) = MaxCount Then
			lblSum127.ForeColor = System.Drawing.Color.Red
		Else
			lblSum127.ForeColor = System.Drawing.Color.Black
		End If
		lblSum127.Text = CStr(sumArray(127))

		' Example with MaxCount 0 because every combination count is 0 or below: sumArray(128) at
		' 0 turns lblSum128 red, while a count of -1 here would show -1 in black.
		If sumArray(128) = MaxCount Then
			lblSum128.ForeColor = System.Drawing.Color.Red
		Else
			lblSum128.ForeColor = System.Drawing.Color.Black
		End If
		lblSum128.Text = CStr(sumArray(128))

		If sumArray(129) = MaxCount Then
			lblSum129.ForeColor = System.Drawing.Color.Red
		Else
			lblSum129.ForeColor = System.Drawing.Color.Black
		End If
		lblSum129.Text = CStr(sumArray(129))

		If sumArray(130) = MaxCount Then
			lblSum130.ForeColor = System.Drawing.Color.Red
		Else
			lblSum130.ForeColor = System.Drawing.Color.Black
		End If
		lblSum130.Text = CStr(sumArray(130))

		If sumArray(131) = MaxCount Then
			lblSum131.ForeColor = System.Drawing.Color.Red
		Else
			lblSum131.ForeColor = System.Drawing.Color.Black
		End If
		lblSum131.Text = CStr(sumArray(131))

		If sumArray(132) = MaxCount Then
			lblSum132.ForeColor = System.Drawing.Color.Red
		Else
			lblSum132.ForeColor = System.Drawing.Color.Black
		End If
		lblSum132.Text = CStr(sumArray(132))

		If sumArray(133) = MaxCount Then
			lblSum133.ForeColor = System.Drawing.Color.Red
		Else
			lblSum133.ForeColor = System.Drawing.Color.Black
		End If
		lblSum133.Text = CStr(sumArray(133))

		If sumArray(134) = MaxCount Then
			lblSum134.ForeColor = System.Drawing.Color.Red
		Else
			lblSum134.ForeColor = System.Drawing.Color.Black
		End If
		lblSum134.Text = CStr(sumArray(134))

		If sumArray(135) = MaxCount Then
			lblSum135.ForeColor = System.Drawing.Color.Red
		Else
			lblSum135.ForeColor = System.Drawing.Color.Black
		End If
		lblSum135.Text = CStr(sumArray(135))

		If sumArray(136) = MaxCount Then
			lblSum136.ForeColor = System.Drawing.Color.Red
		Else
			lblSum136.ForeColor = System.Drawing.Color.Black
		End If
		lblSum136.Text = CStr(sumArray(136))

		If sumArray(137) = MaxCount Then
			lblSum137.ForeColor = System.Drawing.Color.Red
		Else
			lblSum137.ForeColor = System.Drawing.Color.Black
		End If
		lblSum137.Text = CStr(sumArray(137))

		If sumArray(138) = MaxCount Then
			lblSum138.ForeColor = System.Drawing.Color.Red
		Else
			lblSum138.ForeColor = System.Drawing.Color.Black
		End If
		lblSum138.Text = CStr(sumArray(138))

		If sumArray(139) = MaxCount Then
			lblSum139.ForeColor = System.Drawing.Color.Red
		Else
			lblSum139.ForeColor = System.Drawing.Color.Black
		End If
		lblSum139.Text = CStr(sumArray(139))

		If sumArray(140) = MaxCount Then
			lblSum140.ForeColor = System.Drawing.Color.Red
		Else
			lblSum140.ForeColor = System.Drawing.Color.Black
		End If
		lblSum140.Text = CStr(sumArray(140))

		If sumArray(141) = MaxCount Then
			lblSum141.ForeColor = System.Drawing.Color.Red
		Else
			lblSum141.ForeColor = System.Drawing.Color.Black
		End If
		lblSum141.Text = CStr(sumArray(141))

		If sumArray(142) = MaxCount Then
			lblSum142.ForeColor = System.Drawing.Color.Red
		Else
			lblSum142.ForeColor = System.Drawing.Color.Black
		End If
		lblSum142.Text = CStr(sumArray(142))

		If sumArray(143) = MaxCount Then
			lblSum143.ForeColor = System.Drawing.Color.Red
		Else
			lblSum143.ForeColor = System.Drawing.Color.Black
		End If
		lblSum143.Text = CStr(sumArray(143))

		If sumArray(144) = MaxCount Then
			lblSum144.ForeColor = System.Drawing.Color.Red
		Else
			lblSum144.ForeColor = System.Drawing.Color.Black
		End If
		lblSum144.Text = CStr(sumArray(144))

		If sumArray(145) = MaxCount Then
			lblSum145.ForeColor = System.Drawing.Color.Red
		Else
			lblSum145.ForeColor = System.Drawing.Color.Black
		End If
		lblSum145.Text = CStr(sumArray(145))

		If sumArray(146) = MaxCount Then
			lblSum146.ForeColor = System.Drawing.Color.Red
		Else
			lblSum146.ForeColor = System.Drawing.Color.Black
		End If
		lblSum146.Text = CStr(sumArray(146))

		If sumArray(147) = MaxCount Then
			lblSum147.ForeColor = System.Drawing.Color.Red
		Else
			lblSum147.ForeColor = System.Drawing.Color.Black
		End If
		lblSum147.Text = CStr(sumArray(147))

		If sumArray(148) = MaxCount Then
			lblSum148.ForeColor = System.Drawing.Color.Red
		Else
			lblSum148.ForeColor = System.Drawing.Color.Black
		End If
		lblSum148.Text = CStr(sumArray(148))

		If sumArray(149) = MaxCount Then
			lblSum149.ForeColor = System.Drawing.Color.Red
		Else
			lblSum149.ForeColor = System.Drawing.Color.Black
		End If
		lblSum149.Text = CStr(sumArray(149))

		' Example: sumArray(150) at 3, with every other combination slot at 0, gives MaxCount 3.
		' lblSum150 is then the only red combination label, and the other 258 are black.
		If sumArray(150) = MaxCount Then
			lblSum150.ForeColor = System.Drawing.Color.Red
		Else
			lblSum150.ForeColor = System.Drawing.Color.Black
		End If
		lblSum150.Text = CStr(sumArray(150))

		If sumArray(151) = MaxCount Then
			lblSum151.ForeColor = System.Drawing.Color.Red
		Else
			lblSum151.ForeColor = System.Drawing.Color.Black
		End If
		lblSum151.Text = CStr(sumArray(151))

		If sumArray(152) = MaxCount Then
			lblSum152.ForeColor = System.Drawing.Color.Red
		Else
			lblSum152.ForeColor = System.Drawing.Color.Black
		End If
		lblSum152.Text = CStr(sumArray(152))

		If sumArray(153) = MaxCount Then
			lblSum153.ForeColor = System.Drawing.Color.Red
		Else
			lblSum153.ForeColor = System.Drawing.Color.Black
		End If
		lblSum153.Text = CStr(sumArray(153))

		If sumArray(154) = MaxCount Then
			lblSum154.ForeColor = System.Drawing.Color.Red
		Else
			lblSum154.ForeColor = System.Drawing.Color.Black
		End If
		lblSum154.Text = CStr(sumArray(154))

		If sumArray(155) = MaxCount Then
			lblSum155.ForeColor = System.Drawing.Color.Red
		Else
			lblSum155.ForeColor = System.Drawing.Color.Black
		End If
		lblSum155.Text = CStr(sumArray(155))

		If sumArray(156) = MaxCount Then
			lblSum156.ForeColor = System.Drawing.Color.Red
		Else
			lblSum156.ForeColor = System.Drawing.Color.Black
		End If
		lblSum156.Text = CStr(sumArray(156))

		If sumArray(157) = MaxCount Then
			lblSum157.ForeColor = System.Drawing.Color.Red
		Else
			lblSum157.ForeColor = System.Drawing.Color.Black
		End If
		lblSum157.Text = CStr(sumArray(157))

		If sumArray(158) = MaxCount Then
			lblSum158.ForeColor = System.Drawing.Color.Red
		Else
			lblSum158.ForeColor = System.Drawing.Color.Black
		End If
		lblSum158.Text = CStr(sumArray(158))

		If sumArray(159) = MaxCount Then
			lblSum159.ForeColor = System.Drawing.Color.Red
		Else
			lblSum159.ForeColor = System.Drawing.Color.Black
		End If
		lblSum159.Text = CStr(sumArray(159))

		' The colour of lblSum160 depends only on how sumArray(160) compares with the final
		' MaxCount. It does not depend on where slot 160 sits in the loop or on which slot first
		' reached the top.
		If sumArray(160) = MaxCount Then
			lblSum160.ForeColor = System.Drawing.Color.Red
		Else
			lblSum160.ForeColor = System.Drawing.Color.Black
		End If
		lblSum160.Text = CStr(sumArray(160))

		If sumArray(161) = MaxCount Then
			lblSum161.ForeColor = System.Drawing.Color.Red
		Else
			lblSum161.ForeColor = System.Drawing.Color.Black
		End If
		lblSum161.Text = CStr(sumArray(161))

		If sumArray(162) = MaxCount Then
			lblSum162.ForeColor = System.Drawing.Color.Red
		Else
			lblSum162.ForeColor = System.Drawing.Color.Black
		End If
		lblSum162.Text = CStr(sumArray(162))

		If sumArray(163) = MaxCount Then
			lblSum163.ForeColor = System.Drawing.Color.Red
		Else
			lblSum163.ForeColor = System.Drawing.Color.Black
		End If
		lblSum163.Text = CStr(sumArray(163))

		If sumArray(164) = MaxCount Then
			lblSum164.ForeColor = System.Drawing.Color.Red
		Else
			lblSum164.ForeColor = System.Drawing.Color.Black
		End If
		lblSum164.Text = CStr(sumArray(164))

		If sumArray(165) = MaxCount Then
			lblSum165.ForeColor = System.Drawing.Color.Red
		Else
			lblSum165.ForeColor = System.Drawing.Color.Black
		End If
		lblSum165.Text = CStr(sumArray(165))

		If sumArray(166) = MaxCount Then
			lblSum166.ForeColor = System.Drawing.Color.Red
		Else
			lblSum166.ForeColor = System.Drawing.Color.Black
		End If
		lblSum166.Text = CStr(sumArray(166))

		If sumArray(167) = MaxCount Then
			lblSum167.ForeColor = System.Drawing.Color.Red
		Else
			lblSum167.ForeColor = System.Drawing.Color.Black
		End If
		lblSum167.Text = CStr(sumArray(167))

		If sumArray(168) = MaxCount Then
			lblSum168.ForeColor = System.Drawing.Color.Red
		Else
			lblSum168.ForeColor = System.Drawing.Color.Black
		End If
		lblSum168.Text = CStr(sumArray(168))

		If sumArray(169) = MaxCount Then
			lblSum169.ForeColor = System.Drawing.Color.Red
		Else
			lblSum169.ForeColor = System.Drawing.Color.Black
		End If
		lblSum169.Text = CStr(sumArray(169))

		If sumArray(170) = MaxCount Then
			lblSum170.ForeColor = System.Drawing.Color.Red
		Else
			lblSum170.ForeColor = System.Drawing.Color.Black
		End If
		lblSum170.Text = CStr(sumArray(170))

		If sumArray(171) = MaxCount Then
			lblSum171.ForeColor = System.Drawing.Color.Red
		Else
			lblSum171.ForeColor = System.Drawing.Color.Black
		End If
		lblSum171.Text = CStr(sumArray(171))

		If sumArray(172) = MaxCount Then
			lblSum172.ForeColor = System.Drawing.Color.Red
		Else
			lblSum172.ForeColor = System.Drawing.Color.Black
		End If
		lblSum172.Text = CStr(sumArray(172))

		If sumArray(173) = MaxCount Then
			lblSum173.ForeColor = System.Drawing.Color.Red
		Else
			lblSum173.ForeColor = System.Drawing.Color.Black
		End If
		lblSum173.Text = CStr(sumArray(173))

		If sumArray(174) = MaxCount Then
			lblSum174.ForeColor = System.Drawing.Color.Red
		Else
			lblSum174.ForeColor = System.Drawing.Color.Black
		End If
		lblSum174.Text = CStr(sumArray(174))

		If sumArray(175) = MaxCount Then
			lblSum175.ForeColor = System.Drawing.Color.Red
		Else
			lblSum175.ForeColor = System.Drawing.Color.Black
		End If
		lblSum175.Text = CStr(sumArray(175))

		If sumArray(176) = MaxCount Then
			lblSum176.ForeColor = System.Drawing.Color.Red
		Else
			lblSum176.ForeColor = System.Drawing.Color.Black
		End If
		lblSum176.Text = CStr(sumArray(176))

		If sumArray(177) = MaxCount Then
			lblSum177.ForeColor = System.Drawing.Color.Red
		Else
			lblSum177.ForeColor = System.Drawing.Color.Black
		End If
		lblSum177.Text = CStr(sumArray(177))

		If sumArray(178) = MaxCount Then
			lblSum178.ForeColor = System.Drawing.Color.Red
		Else
			lblSum178.ForeColor = System.Drawing.Color.Black
		End If
		lblSum178.Text = CStr(sumArray(178))

		If sumArray(179) = MaxCount Then
			lblSum179.ForeColor = System.Drawing.Color.Red
		Else
			lblSum179.ForeColor = System.Drawing.Color.Black
		End If
		lblSum179.Text = CStr(sumArray(179))

		' Example: slot 180 alone held the top count of 20 on the previous call, and slot 220 has
		' since reached 21. This block now takes the Else branch and lblSum180 turns black, while
		' lblSum220 turns red further down.
		If sumArray(180) = MaxCount Then
			lblSum180.ForeColor = System.Drawing.Color.Red
		Else
			lblSum180.ForeColor = System.Drawing.Color.Black
		End If
		lblSum180.Text = CStr(sumArray(180))

		If sumArray(181) = MaxCount Then
			lblSum181.ForeColor = System.Drawing.Color.Red
		Else
			lblSum181.ForeColor = System.Drawing.Color.Black
		End If
		lblSum181.Text = CStr(sumArray(181))

		If sumArray(182) = MaxCount Then
			lblSum182.ForeColor = System.Drawing.Color.Red
		Else
			lblSum182.ForeColor = System.Drawing.Color.Black
		End If
		lblSum182.Text = CStr(sumArray(182))

		If sumArray(183) = MaxCount Then
			lblSum183.ForeColor = System.Drawing.Color.Red
		Else
			lblSum183.ForeColor = System.Drawing.Color.Black
		End If
		lblSum183.Text = CStr(sumArray(183))

		If sumArray(184) = MaxCount Then
			lblSum184.ForeColor = System.Drawing.Color.Red
		Else
			lblSum184.ForeColor = System.Drawing.Color.Black
		End If
		lblSum184.Text = CStr(sumArray(184))

		If sumArray(185) = MaxCount Then
			lblSum185.ForeColor = System.Drawing.Color.Red
		Else
			lblSum185.ForeColor = System.Drawing.Color.Black
		End If
		lblSum185.Text = CStr(sumArray(185))

		If sumArray(186) = MaxCount Then
			lblSum186.ForeColor = System.Drawing.Color.Red
		Else
			lblSum186.ForeColor = System.Drawing.Color.Black
		End If
		lblSum186.Text = CStr(sumArray(186))

		If sumArray(187) = MaxCount Then
			lblSum187.ForeColor = System.Drawing.Color.Red
		Else
			lblSum187.ForeColor = System.Drawing.Color.Black
		End If
		lblSum187.Text = CStr(sumArray(187))

		If sumArray(188) = MaxCount Then
			lblSum188.ForeColor = System.Drawing.Color.Red
		Else
			lblSum188.ForeColor = System.Drawing.Color.Black
		End If
		lblSum188.Text = CStr(sumArray(188))

		If sumArray(189) = MaxCount Then
			lblSum189.ForeColor = System.Drawing.Color.Red
		Else
			lblSum189.ForeColor = System.Drawing.Color.Black
		End If
		lblSum189.Text = CStr(sumArray(189))

		If sumArray(190) = MaxCount Then
			lblSum190.ForeColor = System.Drawing.Color.Red
		Else
			lblSum190.ForeColor = System.Drawing.Color.Black
		End If
		lblSum190.Text = CStr(sumArray(190))

		If sumArray(191) = MaxCount Then
			lblSum191.ForeColor = System.Drawing.Color.Red
		Else
			lblSum191.ForeColor = System.Drawing.Color.Black
		End If
		lblSum191.Text = CStr(sumArray(191))

		If sumArray(192) = MaxCount Then
			lblSum192.ForeColor = System.Drawing.Color.Red
		Else
			lblSum192.ForeColor = System.Drawing.Color.Black
		End If
		lblSum192.Text = CStr(sumArray(192))

		If sumArray(193) = MaxCount Then
			lblSum193.ForeColor = System.Drawing.Color.Red
		Else
			lblSum193.ForeColor = System.Drawing.Color.Black
		End If
		lblSum193.Text = CStr(sumArray(193))

		If sumArray(194) = MaxCount Then
			lblSum194.ForeColor = System.Drawing.Color.Red
		Else
			lblSum194.ForeColor = System.Drawing.Color.Black
		End If
		lblSum194.Text = CStr(sumArray(194))

		If sumArray(195) = MaxCount Then
			lblSum195.ForeColor = System.Drawing.Color.Red
		Else
			lblSum195.ForeColor = System.Drawing.Color.Black
		End If
		lblSum195.Text = CStr(sumArray(195))

		If sumArray(196) = MaxCount Then
			lblSum196.ForeColor = System.Drawing.Color.Red
		Else
			lblSum196.ForeColor = System.Drawing.Color.Black
		End If
		lblSum196.Text = CStr(sumArray(196))

		If sumArray(197) = MaxCount Then
			lblSum197.ForeColor = System.Drawing.Color.Red
		Else
			lblSum197.ForeColor = System.Drawing.Color.Black
		End If
		lblSum197.Text = CStr(sumArray(197))

		If sumArray(198) = MaxCount Then
			lblSum198.ForeColor = System.Drawing.Color.Red
		Else
			lblSum198.ForeColor = System.Drawing.Color.Black
		End If
		lblSum198.Text = CStr(sumArray(198))

		If sumArray(199) = MaxCount Then
			lblSum199.ForeColor = System.Drawing.Color.Red
		Else
			lblSum199.ForeColor = System.Drawing.Color.Black
		End If
		lblSum199.Text = CStr(sumArray(199))

		' sumArray(200) is read twice, once for the test and once for the text. An edit to this
		' block must keep both reads on the same slot, or the colour and the number shown would
		' describe different counts.
		If sumArray(200) = MaxCount Then
			lblSum200.ForeColor = System.Drawing.Color.Red
		Else
			lblSum200.ForeColor = System.Drawing.Color.Black
		End If
		lblSum200.Text = CStr(sumArray(200))

		If sumArray(201) = MaxCount Then
			lblSum201.ForeColor = System.Drawing.Color.Red
		Else
			lblSum201.ForeColor = System.Drawing.Color.Black
		End If
		lblSum201.Text = CStr(sumArray(201))

		If sumArray(202) = MaxCount Then
			lblSum202.ForeColor = System.Drawing.Color.Red
		Else
			lblSum202.ForeColor = System.Drawing.Color.Black
		End If
		lblSum202.Text = CStr(sumArray(202))

		If sumArray(203) = MaxCount Then
			lblSum203.ForeColor = System.Drawing.Color.Red
		Else
			lblSum203.ForeColor = System.Drawing.Color.Black
		End If
		lblSum203.Text = CStr(sumArray(203))

		If sumArray(204) = MaxCount Then
			lblSum204.ForeColor = System.Drawing.Color.Red
		Else
			lblSum204.ForeColor = System.Drawing.Color.Black
		End If
		lblSum204.Text = CStr(sumArray(204))

		If sumArray(205) = MaxCount Then
			lblSum205.ForeColor = System.Drawing.Color.Red
		Else
			lblSum205.ForeColor = System.Drawing.Color.Black
		End If
		lblSum205.Text = CStr(sumArray(205))

		If sumArray(206) = MaxCount Then
			lblSum206.ForeColor = System.Drawing.Color.Red
		Else
			lblSum206.ForeColor = System.Drawing.Color.Black
		End If
		lblSum206.Text = CStr(sumArray(206))

		If sumArray(207) = MaxCount Then
			lblSum207.ForeColor = System.Drawing.Color.Red
		Else
			lblSum207.ForeColor = System.Drawing.Color.Black
		End If
		lblSum207.Text = CStr(sumArray(207))

		If sumArray(208) = MaxCount Then
			lblSum208.ForeColor = System.Drawing.Color.Red
		Else
			lblSum208.ForeColor = System.Drawing.Color.Black
		End If
		lblSum208.Text = CStr(sumArray(208))

		If sumArray(209) = MaxCount Then
			lblSum209.ForeColor = System.Drawing.Color.Red
		Else
			lblSum209.ForeColor = System.Drawing.Color.Black
		End If
		lblSum209.Text = CStr(sumArray(209))

		If sumArray(210) = MaxCount Then
			lblSum210.ForeColor = System.Drawing.Color.Red
		Else
			lblSum210.ForeColor = System.Drawing.Color.Black
		End If
		lblSum210.Text = CStr(sumArray(210))

		If sumArray(211) = MaxCount Then
			lblSum211.ForeColor = System.Drawing.Color.Red
		Else
			lblSum211.ForeColor = System.Drawing.Color.Black
		End If
		lblSum211.Text = CStr(sumArray(211))

		If sumArray(212) = MaxCount Then
			lblSum212.ForeColor = System.Drawing.Color.Red
		Else
			lblSum212.ForeColor = System.Drawing.Color.Black
		End If
		lblSum212.Text = CStr(sumArray(212))

		If sumArray(213) = MaxCount Then
			lblSum213.ForeColor = System.Drawing.Color.Red
		Else
			lblSum213.ForeColor = System.Drawing.Color.Black
		End If
		lblSum213.Text = CStr(sumArray(213))

		If sumArray(214) = MaxCount Then
			lblSum214.ForeColor = System.Drawing.Color.Red
		Else
			lblSum214.ForeColor = System.Drawing.Color.Black
		End If
		lblSum214.Text = CStr(sumArray(214))

		If sumArray(215) = MaxCount Then
			lblSum215.ForeColor = System.Drawing.Color.Red
		Else
			lblSum215.ForeColor = System.Drawing.Color.Black
		End If
		lblSum215.Text = CStr(sumArray(215))

		If sumArray(216) = MaxCount Then
			lblSum216.ForeColor = System.Drawing.Color.Red
		Else
			lblSum216.ForeColor = System.Drawing.Color.Black
		End If
		lblSum216.Text = CStr(sumArray(216))

		If sumArray(217) = MaxCount Then
			lblSum217.ForeColor = System.Drawing.Color.Red
		Else
			lblSum217.ForeColor = System.Drawing.Color.Black
		End If
		lblSum217.Text = CStr(sumArray(217))

		If sumArray(218) = MaxCount Then
			lblSum218.ForeColor = System.Drawing.Color.Red
		Else
			lblSum218.ForeColor = System.Drawing.Color.Black
		End If
		lblSum218.Text = CStr(sumArray(218))

		If sumArray(219) = MaxCount Then
			lblSum219.ForeColor = System.Drawing.Color.Red
		Else
			lblSum219.ForeColor = System.Drawing.Color.Black
		End If
		lblSum219.Text = CStr(sumArray(219))

		' Example with MaxCount 7: counts of 7, 6 and 7 in slots 220 to 222 paint lblSum220 and
		' lblSum222 red and lblSum221 black.
		If sumArray(220) = MaxCount Then
			lblSum220.ForeColor = System.Drawing.Color.Red
		Else
			lblSum220.ForeColor = System.Drawing.Color.Black
		End If
		lblSum220.Text = CStr(sumArray(220))

		If sumArray(221) = MaxCount Then
			lblSum221.ForeColor = System.Drawing.Color.Red
		Else
			lblSum221.ForeColor = System.Drawing.Color.Black
		End If
		lblSum221.Text = CStr(sumArray(221))

		If sumArray(222) = MaxCount Then
			lblSum222.ForeColor = System.Drawing.Color.Red
		Else
			lblSum222.ForeColor = System.Drawing.Color.Black
		End If
		lblSum222.Text = CStr(sumArray(222))

		If sumArray(223) = MaxCount Then
			lblSum223.ForeColor = System.Drawing.Color.Red
		Else
			lblSum223.ForeColor = System.Drawing.Color.Black
		End If
		lblSum223.Text = CStr(sumArray(223))

		If sumArray(224) = MaxCount Then
			lblSum224.ForeColor = System.Drawing.Color.Red
		Else
			lblSum224.ForeColor = System.Drawing.Color.Black
		End If
		lblSum224.Text = CStr(sumArray(224))

		If sumArray(225) = MaxCount Then
			lblSum225.ForeColor = System.Drawing.Color.Red
		Else
			lblSum225.ForeColor = System.Drawing.Color.Black
		End If
		lblSum225.Text = CStr(sumArray(225))

		If sumArray(226) = MaxCount Then
			lblSum226.ForeColor = System.Drawing.Color.Red
		Else
			lblSum226.ForeColor = System.Drawing.Color.Black
		End If
		lblSum226.Text = CStr(sumArray(226))

		If sumArray(227) = MaxCount Then
			lblSum227.ForeColor = System.Drawing.Color.Red
		Else
			lblSum227.ForeColor = System.Drawing.Color.Black
		End If
		lblSum227.Text = CStr(sumArray(227))

		If sumArray(228) = MaxCount Then
			lblSum228.ForeColor = System.Drawing.Color.Red
		Else
			lblSum228.ForeColor = System.Drawing.Color.Black
		End If
		lblSum228.Text = CStr(sumArray(228))

		If sumArray(229) = MaxCount Then
			lblSum229.ForeColor = System.Drawing.Color.Red
		Else
			lblSum229.ForeColor = System.Drawing.Color.Black
		End If
		lblSum229.Text = CStr(sumArray(229))

		If sumArray(230) = MaxCount Then
			lblSum230.ForeColor = System.Drawing.Color.Red
		Else
			lblSum230.ForeColor = System.Drawing.Color.Black
		End If
		lblSum230.Text = CStr(sumArray(230))

		If sumArray(231) = MaxCount Then
			lblSum231.ForeColor = System.Drawing.Color.Red
		Else
			lblSum231.ForeColor = System.Drawing.Color.Black
		End If
		lblSum231.Text = CStr(sumArray(231))

		If sumArray(232) = MaxCount Then
			lblSum232.ForeColor = System.Drawing.Color.Red
		Else
			lblSum232.ForeColor = System.Drawing.Color.Black
		End If
		lblSum232.Text = CStr(sumArray(232))

		If sumArray(233) = MaxCount Then
			lblSum233.ForeColor = System.Drawing.Color.Red
		Else
			lblSum233.ForeColor = System.Drawing.Color.Black
		End If
		lblSum233.Text = CStr(sumArray(233))

		If sumArray(234) = MaxCount Then
			lblSum234.ForeColor = System.Drawing.Color.Red
		Else
			lblSum234.ForeColor = System.Drawing.Color.Black
		End If
		lblSum234.Text = CStr(sumArray(234))

		If sumArray(235) = MaxCount Then
			lblSum235.ForeColor = System.Drawing.Color.Red
		Else
			lblSum235.ForeColor = System.Drawing.Color.Black
		End If
		lblSum235.Text = CStr(sumArray(235))

		If sumArray(236) = MaxCount Then
			lblSum236.ForeColor = System.Drawing.Color.Red
		Else
			lblSum236.ForeColor = System.Drawing.Color.Black
		End If
		lblSum236.Text = CStr(sumArray(236))

		If sumArray(237) = MaxCount Then
			lblSum237.ForeColor = System.Drawing.Color.Red
		Else
			lblSum237.ForeColor = System.Drawing.Color.Black
		End If
		lblSum237.Text = CStr(sumArray(237))

		If sumArray(238) = MaxCount Then
			lblSum238.ForeColor = System.Drawing.Color.Red
		Else
			lblSum238.ForeColor = System.Drawing.Color.Black
		End If
		lblSum238.Text = CStr(sumArray(238))

		If sumArray(239) = MaxCount Then
			lblSum239.ForeColor = System.Drawing.Color.Red
		Else
			lblSum239.ForeColor = System.Drawing.Color.Black
		End If
		lblSum239.Text = CStr(sumArray(239))

		' Example: a count of 2 in every slot from 21 to 279 makes MaxCount 2, and all 259
		' combination labels, this one included, turn red and show 2.
		If sumArray(240) = MaxCount Then
			lblSum240.ForeColor = System.Drawing.Color.Red
		Else
			lblSum240.ForeColor = System.Drawing.Color.Black
		End If
		lblSum240.Text = CStr(sumArray(240))

		If sumArray(241) = MaxCount Then
			lblSum241.ForeColor = System.Drawing.Color.Red
		Else
			lblSum241.ForeColor = System.Drawing.Color.Black
		End If
		lblSum241.Text = CStr(sumArray(241))

		If sumArray(242) = MaxCount Then
			lblSum242.ForeColor = System.Drawing.Color.Red
		Else
			lblSum242.ForeColor = System.Drawing.Color.Black
		End If
		lblSum242.Text = CStr(sumArray(242))

		If sumArray(243) = MaxCount Then
			lblSum243.ForeColor = System.Drawing.Color.Red
		Else
			lblSum243.ForeColor = System.Drawing.Color.Black
		End If
		lblSum243.Text = CStr(sumArray(243))

		If sumArray(244) = MaxCount Then
			lblSum244.ForeColor = System.Drawing.Color.Red
		Else
			lblSum244.ForeColor = System.Drawing.Color.Black
		End If
		lblSum244.Text = CStr(sumArray(244))

		If sumArray(245) = MaxCount Then
			lblSum245.ForeColor = System.Drawing.Color.Red
		Else
			lblSum245.ForeColor = System.Drawing.Color.Black
		End If
		lblSum245.Text = CStr(sumArray(245))

		If sumArray(246) = MaxCount Then
			lblSum246.ForeColor = System.Drawing.Color.Red
		Else
			lblSum246.ForeColor = System.Drawing.Color.Black
		End If
		lblSum246.Text = CStr(sumArray(246))

		If sumArray(247) = MaxCount Then
			lblSum247.ForeColor = System.Drawing.Color.Red
		Else
			lblSum247.ForeColor = System.Drawing.Color.Black
		End If
		lblSum247.Text = CStr(sumArray(247))

		If sumArray(248) = MaxCount Then
			lblSum248.ForeColor = System.Drawing.Color.Red
		Else
			lblSum248.ForeColor = System.Drawing.Color.Black
		End If
		lblSum248.Text = CStr(sumArray(248))

		If sumArray(249) = MaxCount Then
			lblSum249.ForeColor = System.Drawing.Color.Red
		Else
			lblSum249.ForeColor = System.Drawing.Color.Black
		End If
		lblSum249.Text = CStr(sumArray(249))

		' Example with MaxCount 1: counts of 0, 0 and 1 in slots 248 to 250 leave lblSum248 and
		' lblSum249 black and turn lblSum250 red.
		If sumArray(250) = MaxCount Then
			lblSum250.ForeColor = System.Drawing.Color.Red
		Else
			lblSum250.ForeColor = System.Drawing.Color.Black
		End If
		lblSum250.Text = CStr(sumArray(250))

		If sumArray(251) = MaxCount Then
			lblSum251.ForeColor = System.Drawing.Color.Red
		Else
			lblSum251.ForeColor = System.Drawing.Color.Black
		End If
		lblSum251.Text = CStr(sumArray(251))

		If sumArray(252) = MaxCount Then
			lblSum252.ForeColor = System.Drawing.Color.Red
		Else
			lblSum252.ForeColor = System.Drawing.Color.Black
		End If
		lblSum252.Text = CStr(sumArray(252))

		If sumArray(253) = MaxCount Then
			lblSum253.ForeColor = System.Drawing.Color.Red
		Else
			lblSum253.ForeColor = System.Drawing.Color.Black
		End If
		lblSum253.Text = CStr(sumArray(253))

		If sumArray(254) = MaxCount Then
			lblSum254.ForeColor = System.Drawing.Color.Red
		Else
			lblSum254.ForeColor = System.Drawing.Color.Black
		End If
		lblSum254.Text = CStr(sumArray(254))

		If sumArray(255) = MaxCount Then
			lblSum255.ForeColor = System.Drawing.Color.Red
		Else
			lblSum255.ForeColor = System.Drawing.Color.Black
		End If
		lblSum255.Text = CStr(sumArray(255))

		If sumArray(256) = MaxCount Then
			lblSum256.ForeColor = System.Drawing.Color.Red
		Else
			lblSum256.ForeColor = System.Drawing.Color.Black
		End If
		lblSum256.Text = CStr(sumArray(256))

		If sumArray(257) = MaxCount Then
			lblSum257.ForeColor = System.Drawing.Color.Red
		Else
			lblSum257.ForeColor = System.Drawing.Color.Black
		End If
		lblSum257.Text = CStr(sumArray(257))

		If sumArray(258) = MaxCount Then
			lblSum258.ForeColor = System.Drawing.Color.Red
		Else
			lblSum258.ForeColor = System.Drawing.Color.Black
		End If
		lblSum258.Text = CStr(sumArray(258))

		If sumArray(259) = MaxCount Then
			lblSum259.ForeColor = System.Drawing.Color.Red
		Else
			lblSum259.ForeColor = System.Drawing.Color.Black
		End If
		lblSum259.Text = CStr(sumArray(259))

		If sumArray(260) = MaxCount Then
			lblSum260.ForeColor = System.Drawing.Color.Red
		Else
			lblSum260.ForeColor = System.Drawing.Color.Black
		End If
		lblSum260.Text = CStr(sumArray(260))

		If sumArray(261) = MaxCount Then
			lblSum261.ForeColor = System.Drawing.Color.Red
		Else
			lblSum261.ForeColor = System.Drawing.Color.Black
		End If
		lblSum261.Text = CStr(sumArray(261))

		If sumArray(262) = MaxCount Then
			lblSum262.ForeColor = System.Drawing.Color.Red
		Else
			lblSum262.ForeColor = System.Drawing.Color.Black
		End If
		lblSum262.Text = CStr(sumArray(262))

		If sumArray(263) = MaxCount Then
			lblSum263.ForeColor = System.Drawing.Color.Red
		Else
			lblSum263.ForeColor = System.Drawing.Color.Black
		End If
		lblSum263.Text = CStr(sumArray(263))

		If sumArray(264) = MaxCount Then
			lblSum264.ForeColor = System.Drawing.Color.Red
		Else
			lblSum264.ForeColor = System.Drawing.Color.Black
		End If
		lblSum264.Text = CStr(sumArray(264))

		If sumArray(265) = MaxCount Then
			lblSum265.ForeColor = System.Drawing.Color.Red
		Else
			lblSum265.ForeColor = System.Drawing.Color.Black
		End If
		lblSum265.Text = CStr(sumArray(265))

		If sumArray(266) = MaxCount Then
			lblSum266.ForeColor = System.Drawing.Color.Red
		Else
			lblSum266.ForeColor = System.Drawing.Color.Black
		End If
		lblSum266.Text = CStr(sumArray(266))

		If sumArray(267) = MaxCount Then
			lblSum267.ForeColor = System.Drawing.Color.Red
		Else
			lblSum267.ForeColor = System.Drawing.Color.Black
		End If
		lblSum267.Text = CStr(sumArray(267))

		If sumArray(268) = MaxCount Then
			lblSum268.ForeColor = System.Drawing.Color.Red
		Else
			lblSum268.ForeColor = System.Drawing.Color.Black
		End If
		lblSum268.Text = CStr(sumArray(268))

		If sumArray(269) = MaxCount Then
			lblSum269.ForeColor = System.Drawing.Color.Red
		Else
			lblSum269.ForeColor = System.Drawing.Color.Black
		End If
		lblSum269.Text = CStr(sumArray(269))

		If sumArray(270) = MaxCount Then
			lblSum270.ForeColor = System.Drawing.Color.Red
		Else
			lblSum270.ForeColor = System.Drawing.Color.Black
		End If
		lblSum270.Text = CStr(sumArray(270))

		If sumArray(271) = MaxCount Then
			lblSum271.ForeColor = System.Drawing.Color.Red
		Else
			lblSum271.ForeColor = System.Drawing.Color.Black
		End If
		lblSum271.Text = CStr(sumArray(271))

		' Example: a count of 30 in slot 272 and 29 in slot 21, with all others lower, gives
		' MaxCount 30. lblSum21 was painted black far above, and lblSum272 turns red here.
		If sumArray(272) = MaxCount Then
			lblSum272.ForeColor = System.Drawing.Color.Red
		Else
			lblSum272.ForeColor = System.Drawing.Color.Black
		End If
		lblSum272.Text = CStr(sumArray(272))

		If sumArray(273) = MaxCount Then
			lblSum273.ForeColor = System.Drawing.Color.Red
		Else
			lblSum273.ForeColor = System.Drawing.Color.Black
		End If
		lblSum273.Text = CStr(sumArray(273))

		If sumArray(274) = MaxCount Then
			lblSum274.ForeColor = System.Drawing.Color.Red
		Else
			lblSum274.ForeColor = System.Drawing.Color.Black
		End If
		lblSum274.Text = CStr(sumArray(274))

		If sumArray(275) = MaxCount Then
			lblSum275.ForeColor = System.Drawing.Color.Red
		Else
			lblSum275.ForeColor = System.Drawing.Color.Black
		End If
		lblSum275.Text = CStr(sumArray(275))

		If sumArray(276) = MaxCount Then
			lblSum276.ForeColor = System.Drawing.Color.Red
		Else
			lblSum276.ForeColor = System.Drawing.Color.Black
		End If
		lblSum276.Text = CStr(sumArray(276))

		If sumArray(277) = MaxCount Then
			lblSum277.ForeColor = System.Drawing.Color.Red
		Else
			lblSum277.ForeColor = System.Drawing.Color.Black
		End If
		lblSum277.Text = CStr(sumArray(277))

		If sumArray(278) = MaxCount Then
			lblSum278.ForeColor = System.Drawing.Color.Red
		Else
			lblSum278.ForeColor = System.Drawing.Color.Black
		End If
		lblSum278.Text = CStr(sumArray(278))

		' 279 is the loop's upper bound, so every slot that can set MaxCount has a label.
		If sumArray(279) = MaxCount Then
			' Example: if slot 279 holds the single top count, the loop sets MaxCount on its very
			' last pass, and this is the only combination block that paints red.
			lblSum279.ForeColor = System.Drawing.Color.Red
		Else
			lblSum279.ForeColor = System.Drawing.Color.Black
		End If
		' After this line each of the 269 labels handled here, ten digit labels and 259
		' combination labels, has both its colour and its text set for this call, and lblMaxCount
		' has its text.
		lblSum279.Text = CStr(sumArray(279))
		
	End Sub
End Class
