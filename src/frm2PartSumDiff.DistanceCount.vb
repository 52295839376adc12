Partial Public Class frm2PartSumDiff
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the 130 distance labels (9 through 138) from distanceArray. Each label shows its
    ''' count, and every label whose count equals the highest count is red. For example, if index 10
    ''' and index 11 both hold 7 and no other index exceeds 7, both of those labels turn red, all
    ''' the others turn black, and lblMaxCount shows 7.
    ''' </summary>
    Private Sub updateDistanceCount()

        ' A Short is wide enough here because the loop only runs from 9 to 138.
        Dim idx As Short
        ' This holds the highest count among indices 9 to 138 only. Entries outside that range
        ' never affect it.
        Dim sMaxCount As Short

        ' Starting at zero means a negative entry can never become the maximum. If every count in
        ' the range is zero, the maximum stays 0 and every label equals it, so all 130 labels turn
        ' red.
        sMaxCount = 0

        ' These bounds must match the set of lblDistance labels below, lblDistance9 through
        ' lblDistance138. If a label is added, this range must grow with it, or a higher count on
        ' the new label would never be seen as the maximum. distanceArray must allow index 138, or
        ' this loop throws before any label changes.
        For idx = 9 To 138
            ' A strict greater-than leaves the first highest value in place when there are ties.
            ' Ties do not change the result, because only the value is kept, not which index held
            ' it.
            If distanceArray(idx) > sMaxCount Then
                ' Only a strictly larger count replaces the running maximum, so it can only rise
                ' during the scan. Worked trace with counts 3, 5, 5 and 2 at indices 9 to 12 and
                ' zeros elsewhere: the maximum goes 0, 3, 5, stays 5 at the second 5, and stays 5
                ' at the 2. The result is held in a Short, so every count in the range is expected
                ' to fit that type, up to 32767.
                sMaxCount = distanceArray(idx)
            End If
        Next

        ' Coloring starts only after the scan above has finished, because each comparison needs
        ' the final maximum. If coloring were moved inside the scan, a label equal to an earlier
        ' running maximum would turn red and stay red even after a larger count appeared later.
        ' The comparison is equality, so every index that ties for the top count is marked, not
        ' just one.
        If distanceArray(9) = sMaxCount Then
            ' Every block compares its count with the one final maximum from the scan, not with
            ' its neighbors. In the trace above, index 9 holds 3 against a maximum of 5, so this
            ' test fails and the label goes black; had index 9 held 5, it would be red along with
            ' index 10.
            lblDistance9.ForeColor = Color.Red
        Else
            ' Both branches set the color on purpose. Labels keep their color between calls, so
            ' without this reset, a label that was the maximum on an earlier call would stay red
            ' after another value overtook it.
            lblDistance9.ForeColor = Color.Black
        End If
        ' The numeric count is converted to text implicitly when assigned to Text. The color is
        ' already set at this point, so the value and its color come from the same maximum.
        lblDistance9.Text = distanceArray(9)


        ' Every block from here on repeats the same three steps for one index. Each block's array
        ' index must match the number in its label name. A mismatch would still compile, but it
        ' would show one value's count and color on another value's label.
        If distanceArray(10) = sMaxCount Then
            ' Index 10 in the trace holds 5, the final maximum, so this branch runs and the label
            ' turns red. It would get the same result if the larger value had been found at any
            ' other index.
            lblDistance10.ForeColor = Color.Red
        Else
            ' A negative count never reaches a red branch, because the maximum starts at 0 and
            ' only rises, so any entry below zero always falls through to black, here and in every
            ' other block.
            lblDistance10.ForeColor = Color.Black
        End If
        ' A zero count is written as the text 0, not left blank, so every label in the range shows
        ' a number once its block has run.
        lblDistance10.Text = distanceArray(10)


        ' The scan has already read every index from 9 to 138, so this read and every later one in
        ' these blocks use indices known to exist. Once the loop has finished, the blocks cannot
        ' fail on the array bounds.
        If distanceArray(11) = sMaxCount Then
            lblDistance11.ForeColor = Color.Red
        Else
            lblDistance11.ForeColor = Color.Black
        End If
        lblDistance11.Text = distanceArray(11)


        ' Index 12 in the trace holds 2, below the maximum of 5, so it takes the black branch even
        ' though it comes right after a red pair; position plays no part in the color.
        If distanceArray(12) = sMaxCount Then
            lblDistance12.ForeColor = Color.Red
        Else
            lblDistance12.ForeColor = Color.Black
        End If
        lblDistance12.Text = distanceArray(12)


        ' Each label is reached through its own field name rather than through an array or
        ' collection. These blocks therefore cannot be folded into the scan loop without first
        ' building such a list of all 130 labels in index order, where 130 is 138 minus 9 plus 1.
        If distanceArray(13) = sMaxCount Then
            lblDistance13.ForeColor = Color.Red
        Else
            lblDistance13.ForeColor = Color.Black
        End If
        lblDistance13.Text = distanceArray(13)


        If distanceArray(14) = sMaxCount Then
            lblDistance14.ForeColor = Color.Red
        Else
            lblDistance14.ForeColor = Color.Black
        End If
        lblDistance14.Text = distanceArray(14)


        ' A count stored at an index below 9 or above 138, if the array has one, plays no part. It
        ' is never displayed and never raises the maximum, so a label here can be red even while a
        ' larger count sits outside the range.
        If distanceArray(15) = sMaxCount Then
            lblDistance15.ForeColor = Color.Red
        Else
            lblDistance15.ForeColor = Color.Black
        End If
        lblDistance15.Text = distanceArray(15)


        If distanceArray(16) = sMaxCount Then
            lblDistance16.ForeColor = Color.Red
        Else
            lblDistance16.ForeColor = Color.Black
        End If
        lblDistance16.Text = distanceArray(16)


        If distanceArray(17) = sMaxCount Then
            lblDistance17.ForeColor = Color.Red
        Else
            lblDistance17.ForeColor = Color.Black
        End If
        lblDistance17.Text = distanceArray(17)


        If distanceArray(18) = sMaxCount Then
            lblDistance18.ForeColor = Color.Red
        Else
            lblDistance18.ForeColor = Color.Black
        End If
        lblDistance18.Text = distanceArray(18)


        If distanceArray(19) = sMaxCount Then
            lblDistance19.ForeColor = Color.Red
        Else
            lblDistance19.ForeColor = Color.Black
        End If
        lblDistance19.Text = distanceArray(19)


        ' Worked example across two calls: the first call finds a maximum of 9 at index 20 and
        ' turns this label red. Before the second call, index 20 drops to 4 and index 90 rises to
        ' 6, so the second call finds 6, sends this block to the black branch and shows 4.
        If distanceArray(20) = sMaxCount Then
            lblDistance20.ForeColor = Color.Red
        Else
            lblDistance20.ForeColor = Color.Black
        End If
        lblDistance20.Text = distanceArray(20)


        If distanceArray(21) = sMaxCount Then
            lblDistance21.ForeColor = Color.Red
        Else
            lblDistance21.ForeColor = Color.Black
        End If
        lblDistance21.Text = distanceArray(21)


        If distanceArray(22) = sMaxCount Then
            lblDistance22.ForeColor = Color.Red
        Else
            lblDistance22.ForeColor = Color.Black
        End If
        lblDistance22.Text = distanceArray(22)


        If distanceArray(23) = sMaxCount Then
            lblDistance23.ForeColor = Color.Red
        Else
            lblDistance23.ForeColor = Color.Black
        End If
        lblDistance23.Text = distanceArray(23)


        ' Any number of labels can be red, from none to all 130. None are red only when every
        ' count in the range is negative, since the maximum then stays 0 and no entry equals it,
        ' while lblMaxCount still shows 0.
        If distanceArray(24) = sMaxCount Then
            lblDistance24.ForeColor = Color.Red
        Else
            lblDistance24.ForeColor = Color.Black
        End If
        lblDistance24.Text = distanceArray(24)


        If distanceArray(25) = sMaxCount Then
            lblDistance25.ForeColor = Color.Red
        Else
            lblDistance25.ForeColor = Color.Black
        End If
        lblDistance25.Text = distanceArray(25)


        If distanceArray(26) = sMaxCount Then
            lblDistance26.ForeColor = Color.Red
        Else
            lblDistance26.ForeColor = Color.Black
        End If
        lblDistance26.Text = distanceArray(26)


        If distanceArray(27) = sMaxCount Then
            lblDistance27.ForeColor = Color.Red
        Else
            lblDistance27.ForeColor = Color.Black
        End If
        lblDistance27.Text = distanceArray(27)


        If distanceArray(28) = sMaxCount Then
            lblDistance28.ForeColor = Color.Red
        Else
            lblDistance28.ForeColor = Color.Black
        End If
        lblDistance28.Text = distanceArray(28)


        If distanceArray(29) = sMaxCount Then
            lblDistance29.ForeColor = Color.Red
        Else
            lblDistance29.ForeColor = Color.Black
        End If
        lblDistance29.Text = distanceArray(29)


        If distanceArray(30) = sMaxCount Then
            lblDistance30.ForeColor = Color.Red
        Else
            lblDistance30.ForeColor = Color.Black
        End If
        lblDistance30.Text = distanceArray(30)


        If distanceArray(31) = sMaxCount Then
            lblDistance31.ForeColor = Color.Red
        Else
            lblDistance31.ForeColor = Color.Black
        End If
        ' Text is assigned on every call whether or not the count changed, so once the method
        ' completes, a label never keeps a number from an earlier state of the array.
        lblDistance31.Text = distanceArray(31)


        If distanceArray(32) = sMaxCount Then
            lblDistance32.ForeColor = Color.Red
        Else
            lblDistance32.ForeColor = Color.Black
        End If
        lblDistance32.Text = distanceArray(32)


        If distanceArray(33) = sMaxCount Then
            lblDistance33.ForeColor = Color.Red
        Else
            lblDistance33.ForeColor = Color.Black
        End If
        lblDistance33.Text = distanceArray(33)


        If distanceArray(34) = sMaxCount Then
            lblDistance34.ForeColor = Color.Red
        Else
            lblDistance34.ForeColor = Color.Black
        End If
        lblDistance34.Text = distanceArray(34)


        If distanceArray(35) = sMaxCount Then
            lblDistance35.ForeColor = Color.Red
        Else
            lblDistance35.ForeColor = Color.Black
        End If
        lblDistance35.Text = distanceArray(35)


        If distanceArray(36) = sMaxCount Then
            lblDistance36.ForeColor = Color.Red
        Else
            lblDistance36.ForeColor = Color.Black
        End If
        ' The count goes through the default numeric-to-string conversion, so a count of 1234
        ' appears as 1234 with no digit grouping.
        lblDistance36.Text = distanceArray(36)


        If distanceArray(37) = sMaxCount Then
            lblDistance37.ForeColor = Color.Red
        Else
            lblDistance37.ForeColor = Color.Black
        End If
        lblDistance37.Text = distanceArray(37)


        ' When the maximum comes from a single index, exactly one label is red. Each additional
        ' entry that ties adds one more red label, so the number of red labels equals the number
        ' of entries holding the maximum.
        If distanceArray(38) = sMaxCount Then
            lblDistance38.ForeColor = Color.Red
        Else
            lblDistance38.ForeColor = Color.Black
        End If
        lblDistance38.Text = distanceArray(38)


        If distanceArray(39) = sMaxCount Then
            lblDistance39.ForeColor = Color.Red
        Else
            lblDistance39.ForeColor = Color.Black
        End If
        lblDistance39.Text = distanceArray(39)


        If distanceArray(40) = sMaxCount Then
            lblDistance40.ForeColor = Color.Red
        Else
            lblDistance40.ForeColor = Color.Black
        End If
        lblDistance40.Text = distanceArray(40)


        If distanceArray(41) = sMaxCount Then
            lblDistance41.ForeColor = Color.Red
        Else
            lblDistance41.ForeColor = Color.Black
        End If
        lblDistance41.Text = distanceArray(41)


        If distanceArray(42) = sMaxCount Then
            lblDistance42.ForeColor = Color.Red
        Else
            lblDistance42.ForeColor = Color.Black
        End If
        lblDistance42.Text = distanceArray(42)


        ' Red and Black are the named System.Drawing colors written directly into each block. No
        ' shared field holds them, so changing the highlight means editing all 130 red branches,
        ' and likewise the 130 black ones.
        If distanceArray(43) = sMaxCount Then
            lblDistance43.ForeColor = Color.Red
        Else
            lblDistance43.ForeColor = Color.Black
        End If
        lblDistance43.Text = distanceArray(43)


        If distanceArray(44) = sMaxCount Then
            lblDistance44.ForeColor = Color.Red
        Else
            lblDistance44.ForeColor = Color.Black
        End If
        lblDistance44.Text = distanceArray(44)


        If distanceArray(45) = sMaxCount Then
            lblDistance45.ForeColor = Color.Red
        Else
            lblDistance45.ForeColor = Color.Black
        End If
        lblDistance45.Text = distanceArray(45)


        If distanceArray(46) = sMaxCount Then
            lblDistance46.ForeColor = Color.Red
        Else
            lblDistance46.ForeColor = Color.Black
        End If
        lblDistance46.Text = distanceArray(46)


        If distanceArray(47) = sMaxCount Then
            lblDistance47.ForeColor = Color.Red
        Else
            lblDistance47.ForeColor = Color.Black
        End If
        lblDistance47.Text = distanceArray(47)


        If distanceArray(48) = sMaxCount Then
            lblDistance48.ForeColor = Color.Red
        Else
            lblDistance48.ForeColor = Color.Black
        End If
        lblDistance48.Text = distanceArray(48)


        If distanceArray(49) = sMaxCount Then
            lblDistance49.ForeColor = Color.Red
        Else
            lblDistance49.ForeColor = Color.Black
        End If
        lblDistance49.Text = distanceArray(49)


        ' If only index 50 holds a nonzero count, say 1, the maximum is 1, so this is the only red
        ' label and the other 129 show 0 in black.
        If distanceArray(50) = sMaxCount Then
            lblDistance50.ForeColor = Color.Red
        Else
            lblDistance50.ForeColor = Color.Black
        End If
        lblDistance50.Text = distanceArray(50)


        If distanceArray(51) = sMaxCount Then
            lblDistance51.ForeColor = Color.Red
        Else
            lblDistance51.ForeColor = Color.Black
        End If
        lblDistance51.Text = distanceArray(51)


        If distanceArray(52) = sMaxCount Then
            lblDistance52.ForeColor = Color.Red
        Else
            lblDistance52.ForeColor = Color.Black
        End If
        lblDistance52.Text = distanceArray(52)


        If distanceArray(53) = sMaxCount Then
            lblDistance53.ForeColor = Color.Red
        Else
            lblDistance53.ForeColor = Color.Black
        End If
        lblDistance53.Text = distanceArray(53)


        ' Worked trace of a later, larger value: counts of 6 at index 30 and 8 at index 54 make
        ' the scan hold 6 until index 54 replaces it with 8. Index 30 then ends black and this
        ' label red, even though 30 held the maximum for most of the scan.
        If distanceArray(54) = sMaxCount Then
            lblDistance54.ForeColor = Color.Red
        Else
            lblDistance54.ForeColor = Color.Black
        End If
        lblDistance54.Text = distanceArray(54)


        If distanceArray(55) = sMaxCount Then
            lblDistance55.ForeColor = Color.Red
        Else
            lblDistance55.ForeColor = Color.Black
        End If
        lblDistance55.Text = distanceArray(55)


        If distanceArray(56) = sMaxCount Then
            lblDistance56.ForeColor = Color.Red
        Else
            lblDistance56.ForeColor = Color.Black
        End If
        lblDistance56.Text = distanceArray(56)


        If distanceArray(57) = sMaxCount Then
            lblDistance57.ForeColor = Color.Red
        Else
            lblDistance57.ForeColor = Color.Black
        End If
        lblDistance57.Text = distanceArray(57)


        If distanceArray(58) = sMaxCount Then
            lblDistance58.ForeColor = Color.Red
        Else
            lblDistance58.ForeColor = Color.Black
        End If
        lblDistance58.Text = distanceArray(58)


        If distanceArray(59) = sMaxCount Then
            lblDistance59.ForeColor = Color.Red
        Else
            lblDistance59.ForeColor = Color.Black
        End If
        lblDistance59.Text = distanceArray(59)


        ' Each of the 130 entries is read once in the loop and again in its block. The scan never
        ' stops early, since a larger count could appear at any later index, including 138.
        If distanceArray(60) = sMaxCount Then
            lblDistance60.ForeColor = Color.Red
        Else
            lblDistance60.ForeColor = Color.Black
        End If
        lblDistance60.Text = distanceArray(60)


        If distanceArray(61) = sMaxCount Then
            lblDistance61.ForeColor = Color.Red
        Else
            lblDistance61.ForeColor = Color.Black
        End If
        lblDistance61.Text = distanceArray(61)


        If distanceArray(62) = sMaxCount Then
            lblDistance62.ForeColor = Color.Red
        Else
            lblDistance62.ForeColor = Color.Black
        End If
        lblDistance62.Text = distanceArray(62)


        If distanceArray(63) = sMaxCount Then
            lblDistance63.ForeColor = Color.Red
        Else
            lblDistance63.ForeColor = Color.Black
        End If
        lblDistance63.Text = distanceArray(63)


        If distanceArray(64) = sMaxCount Then
            lblDistance64.ForeColor = Color.Red
        Else
            lblDistance64.ForeColor = Color.Black
        End If
        lblDistance64.Text = distanceArray(64)


        If distanceArray(65) = sMaxCount Then
            lblDistance65.ForeColor = Color.Red
        Else
            lblDistance65.ForeColor = Color.Black
        End If
        lblDistance65.Text = distanceArray(65)


        If distanceArray(66) = sMaxCount Then
            lblDistance66.ForeColor = Color.Red
        Else
            lblDistance66.ForeColor = Color.Black
        End If
        lblDistance66.Text = distanceArray(66)


        If distanceArray(67) = sMaxCount Then
            lblDistance67.ForeColor = Color.Red
        Else
            lblDistance67.ForeColor = Color.Black
        End If
        lblDistance67.Text = distanceArray(67)


        If distanceArray(68) = sMaxCount Then
            lblDistance68.ForeColor = Color.Red
        Else
            lblDistance68.ForeColor = Color.Black
        End If
        lblDistance68.Text = distanceArray(68)


        ' Partway through the blocks, some labels hold new values and others still hold the
        ' previous call's. Nothing returns in between, so the caller gets control back only after
        ' all 130 are updated.
        If distanceArray(69) = sMaxCount Then
            lblDistance69.ForeColor = Color.Red
        Else
            lblDistance69.ForeColor = Color.Black
        End If
        lblDistance69.Text = distanceArray(69)


        If distanceArray(70) = sMaxCount Then
            lblDistance70.ForeColor = Color.Red
        Else
            lblDistance70.ForeColor = Color.Black
        End If
        lblDistance70.Text = distanceArray(70)


        If distanceArray(71) = sMaxCount Then
            lblDistance71.ForeColor = Color.Red
        Else
            lblDistance71.ForeColor = Color.Black
        End If
        lblDistance71.Text = distanceArray(71)


        If distanceArray(72) = sMaxCount Then
            lblDistance72.ForeColor = Color.Red
        Else
            lblDistance72.ForeColor = Color.Black
        End If
        lblDistance72.Text = distanceArray(72)


        ' The blocks run in ascending index order, but that order does not affect the result. Each
        ' block reads only its own entry and the fixed maximum, so the blocks could be rearranged
        ' as long as each index stays paired with its own label.
        If distanceArray(73) = sMaxCount Then
            lblDistance73.ForeColor = Color.Red
        Else
            lblDistance73.ForeColor = Color.Black
        End If
        lblDistance73.Text = distanceArray(73)


        If distanceArray(74) = sMaxCount Then
            lblDistance74.ForeColor = Color.Red
        Else
            lblDistance74.ForeColor = Color.Black
        End If
        lblDistance74.Text = distanceArray(74)


        If distanceArray(75) = sMaxCount Then
            lblDistance75.ForeColor = Color.Red
        Else
            lblDistance75.ForeColor = Color.Black
        End If
        lblDistance75.Text = distanceArray(75)


        If distanceArray(76) = sMaxCount Then
            lblDistance76.ForeColor = Color.Red
        Else
            lblDistance76.ForeColor = Color.Black
        End If
        lblDistance76.Text = distanceArray(76)


        If distanceArray(77) = sMaxCount Then
            lblDistance77.ForeColor = Color.Red
        Else
            lblDistance77.ForeColor = Color.Black
        End If
        lblDistance77.Text = distanceArray(77)


        If distanceArray(78) = sMaxCount Then
            lblDistance78.ForeColor = Color.Red
        Else
            lblDistance78.ForeColor = Color.Black
        End If
        lblDistance78.Text = distanceArray(78)


        If distanceArray(79) = sMaxCount Then
            lblDistance79.ForeColor = Color.Red
        Else
            lblDistance79.ForeColor = Color.Black
        End If
        lblDistance79.Text = distanceArray(79)


        If distanceArray(80) = sMaxCount Then
            lblDistance80.ForeColor = Color.Red
        Else
            lblDistance80.ForeColor = Color.Black
        End If
        lblDistance80.Text = distanceArray(80)


        ' The maximum is computed once and never rechecked, so the array is expected to stay
        ' unchanged from the start of the scan through the last block. Otherwise a color here
        ' could be judged against a maximum computed from older values.
        If distanceArray(81) = sMaxCount Then
            lblDistance81.ForeColor = Color.Red
        Else
            lblDistance81.ForeColor = Color.Black
        End If
        lblDistance81.Text = distanceArray(81)


        If distanceArray(82) = sMaxCount Then
            lblDistance82.ForeColor = Color.Red
        Else
            lblDistance82.ForeColor = Color.Black
        End If
        lblDistance82.Text = distanceArray(82)


        If distanceArray(83) = sMaxCount Then
            lblDistance83.ForeColor = Color.Red
        Else
            lblDistance83.ForeColor = Color.Black
        End If
        lblDistance83.Text = distanceArray(83)


        If distanceArray(84) = sMaxCount Then
            lblDistance84.ForeColor = Color.Red
        Else
            lblDistance84.ForeColor = Color.Black
        End If
        lblDistance84.Text = distanceArray(84)


        If distanceArray(85) = sMaxCount Then
            lblDistance85.ForeColor = Color.Red
        Else
            lblDistance85.ForeColor = Color.Black
        End If
        lblDistance85.Text = distanceArray(85)


        If distanceArray(86) = sMaxCount Then
            lblDistance86.ForeColor = Color.Red
        Else
            lblDistance86.ForeColor = Color.Black
        End If
        lblDistance86.Text = distanceArray(86)


        If distanceArray(87) = sMaxCount Then
            lblDistance87.ForeColor = Color.Red
        Else
            lblDistance87.ForeColor = Color.Black
        End If
        lblDistance87.Text = distanceArray(87)


        If distanceArray(88) = sMaxCount Then
            lblDistance88.ForeColor = Color.Red
        Else
            lblDistance88.ForeColor = Color.Black
        End If
        lblDistance88.Text = distanceArray(88)


        ' The test is equality against a maximum taken from these same entries, so at least one
        ' label in the range is red whenever some count is zero or above.
        If distanceArray(89) = sMaxCount Then
            lblDistance89.ForeColor = Color.Red
        Else
            lblDistance89.ForeColor = Color.Black
        End If
        lblDistance89.Text = distanceArray(89)


        If distanceArray(90) = sMaxCount Then
            lblDistance90.ForeColor = Color.Red
        Else
            lblDistance90.ForeColor = Color.Black
        End If
        lblDistance90.Text = distanceArray(90)


        If distanceArray(91) = sMaxCount Then
            lblDistance91.ForeColor = Color.Red
        Else
            lblDistance91.ForeColor = Color.Black
        End If
        lblDistance91.Text = distanceArray(91)


        ' Worked example with a spread: counts of 4 at index 91, 9 at index 92 and 9 at index 130,
        ' with nothing higher in range, give a maximum of 9. This block turns index 92 red, the
        ' block for 130 does the same, and index 91 stays black.
        If distanceArray(92) = sMaxCount Then
            lblDistance92.ForeColor = Color.Red
        Else
            lblDistance92.ForeColor = Color.Black
        End If
        lblDistance92.Text = distanceArray(92)


        If distanceArray(93) = sMaxCount Then
            lblDistance93.ForeColor = Color.Red
        Else
            lblDistance93.ForeColor = Color.Black
        End If
        lblDistance93.Text = distanceArray(93)


        If distanceArray(94) = sMaxCount Then
            lblDistance94.ForeColor = Color.Red
        Else
            lblDistance94.ForeColor = Color.Black
        End If
        lblDistance94.Text = distanceArray(94)


        If distanceArray(95) = sMaxCount Then
            lblDistance95.ForeColor = Color.Red
        Else
            lblDistance95.ForeColor = Color.Black
        End If
        lblDistance95.Text = distanceArray(95)


        If distanceArray(96) = sMaxCount Then
            lblDistance96.ForeColor = Color.Red
        Else
            lblDistance96.ForeColor = Color.Black
        End If
        lblDistance96.Text = distanceArray(96)


        If distanceArray(97) = sMaxCount Then
            lblDistance97.ForeColor = Color.Red
        Else
            lblDistance97.ForeColor = Color.Black
        End If
        lblDistance97.Text = distanceArray(97)


        If distanceArray(98) = sMaxCount Then
            lblDistance98.ForeColor = Color.Red
        Else
            lblDistance98.ForeColor = Color.Black
        End If
        lblDistance98.Text = distanceArray(98)


        If distanceArray(99) = sMaxCount Then
            lblDistance99.ForeColor = Color.Red
        Else
            lblDistance99.ForeColor = Color.Black
        End If
        lblDistance99.Text = distanceArray(99)


        ' If every count in the range is zero or negative, the maximum stays 0. The zero entries
        ' turn red and the negative ones black, so red then marks zero counts rather than the
        ' largest positive one.
        If distanceArray(100) = sMaxCount Then
            lblDistance100.ForeColor = Color.Red
        Else
            lblDistance100.ForeColor = Color.Black
        End If
        lblDistance100.Text = distanceArray(100)


        If distanceArray(101) = sMaxCount Then
            lblDistance101.ForeColor = Color.Red
        Else
            lblDistance101.ForeColor = Color.Black
        End If
        lblDistance101.Text = distanceArray(101)


        ' A label turned red on an earlier call stays red on this one if its count still equals
        ' the new maximum, even when the maximum itself has changed, as when both this count and
        ' the maximum rise from 5 to 6.
        If distanceArray(102) = sMaxCount Then
            lblDistance102.ForeColor = Color.Red
        Else
            lblDistance102.ForeColor = Color.Black
        End If
        lblDistance102.Text = distanceArray(102)


        If distanceArray(103) = sMaxCount Then
            lblDistance103.ForeColor = Color.Red
        Else
            lblDistance103.ForeColor = Color.Black
        End If
        lblDistance103.Text = distanceArray(103)


        If distanceArray(104) = sMaxCount Then
            lblDistance104.ForeColor = Color.Red
        Else
            lblDistance104.ForeColor = Color.Black
        End If
        lblDistance104.Text = distanceArray(104)


        If distanceArray(105) = sMaxCount Then
            lblDistance105.ForeColor = Color.Red
        Else
            lblDistance105.ForeColor = Color.Black
        End If
        lblDistance105.Text = distanceArray(105)


        If distanceArray(106) = sMaxCount Then
            lblDistance106.ForeColor = Color.Red
        Else
            lblDistance106.ForeColor = Color.Black
        End If
        lblDistance106.Text = distanceArray(106)


        If distanceArray(107) = sMaxCount Then
            lblDistance107.ForeColor = Color.Red
        Else
            lblDistance107.ForeColor = Color.Black
        End If
        lblDistance107.Text = distanceArray(107)


        If distanceArray(108) = sMaxCount Then
            lblDistance108.ForeColor = Color.Red
        Else
            lblDistance108.ForeColor = Color.Black
        End If
        lblDistance108.Text = distanceArray(108)


        ' The color carries no measure of distance from the maximum: a count one below it and a
        ' count of zero both get the same black, and only the number on the label tells them
        ' apart.
        If distanceArray(109) = sMaxCount Then
            lblDistance109.ForeColor = Color.Red
        Else
            lblDistance109.ForeColor = Color.Black
        End If
        lblDistance109.Text = distanceArray(109)


        If distanceArray(110) = sMaxCount Then
            lblDistance110.ForeColor = Color.Red
        Else
            lblDistance110.ForeColor = Color.Black
        End If
        lblDistance110.Text = distanceArray(110)


        If distanceArray(111) = sMaxCount Then
            lblDistance111.ForeColor = Color.Red
        Else
            lblDistance111.ForeColor = Color.Black
        End If
        lblDistance111.Text = distanceArray(111)


        If distanceArray(112) = sMaxCount Then
            lblDistance112.ForeColor = Color.Red
        Else
            lblDistance112.ForeColor = Color.Black
        End If
        lblDistance112.Text = distanceArray(112)


        If distanceArray(113) = sMaxCount Then
            lblDistance113.ForeColor = Color.Red
        Else
            lblDistance113.ForeColor = Color.Black
        End If
        lblDistance113.Text = distanceArray(113)


        ' Both the loop and these blocks use the same fixed bounds, 9 and 138, so lowering the
        ' start of the range needs the same care as raising the end. A new label below 9 must be
        ' matched by a smaller loop start.
        If distanceArray(114) = sMaxCount Then
            lblDistance114.ForeColor = Color.Red
        Else
            lblDistance114.ForeColor = Color.Black
        End If
        lblDistance114.Text = distanceArray(114)


        If distanceArray(115) = sMaxCount Then
            lblDistance115.ForeColor = Color.Red
        Else
            lblDistance115.ForeColor = Color.Black
        End If
        lblDistance115.Text = distanceArray(115)


        If distanceArray(116) = sMaxCount Then
            lblDistance116.ForeColor = Color.Red
        Else
            lblDistance116.ForeColor = Color.Black
        End If
        lblDistance116.Text = distanceArray(116)


        If distanceArray(117) = sMaxCount Then
            lblDistance117.ForeColor = Color.Red
        Else
            lblDistance117.ForeColor = Color.Black
        End If
        lblDistance117.Text = distanceArray(117)


        If distanceArray(118) = sMaxCount Then
            lblDistance118.ForeColor = Color.Red
        Else
            lblDistance118.ForeColor = Color.Black
        End If
        lblDistance118.Text = distanceArray(118)


        If distanceArray(119) = sMaxCount Then
            lblDistance119.ForeColor = Color.Red
        Else
            lblDistance119.ForeColor = Color.Black
        End If
        lblDistance119.Text = distanceArray(119)


        If distanceArray(120) = sMaxCount Then
            lblDistance120.ForeColor = Color.Red
        Else
            lblDistance120.ForeColor = Color.Black
        End If
        lblDistance120.Text = distanceArray(120)


        If distanceArray(121) = sMaxCount Then
            lblDistance121.ForeColor = Color.Red
        Else
            lblDistance121.ForeColor = Color.Black
        End If
        lblDistance121.Text = distanceArray(121)


        If distanceArray(122) = sMaxCount Then
            lblDistance122.ForeColor = Color.Red
        Else
            lblDistance122.ForeColor = Color.Black
        End If
        ' The label's text is the bare count with no caption. Only lblMaxCount, written after all
        ' blocks, carries a caption before its number.
        lblDistance122.Text = distanceArray(122)


        If distanceArray(123) = sMaxCount Then
            lblDistance123.ForeColor = Color.Red
        Else
            lblDistance123.ForeColor = Color.Black
        End If
        lblDistance123.Text = distanceArray(123)


        If distanceArray(124) = sMaxCount Then
            lblDistance124.ForeColor = Color.Red
        Else
            lblDistance124.ForeColor = Color.Black
        End If
        lblDistance124.Text = distanceArray(124)


        If distanceArray(125) = sMaxCount Then
            lblDistance125.ForeColor = Color.Red
        Else
            lblDistance125.ForeColor = Color.Black
        End If
        lblDistance125.Text = distanceArray(125)


        If distanceArray(126) = sMaxCount Then
            lblDistance126.ForeColor = Color.Red
        Else
            lblDistance126.ForeColor = Color.Black
        End If
        lblDistance126.Text = distanceArray(126)


        If distanceArray(127) = sMaxCount Then
            lblDistance127.ForeColor = Color.Red
        Else
            lblDistance127.ForeColor = Color.Black
        End If
        lblDistance127.Text = distanceArray(127)


        ' The method only reads distanceArray and never writes to it, so calling it twice with no
        ' change to the array in between gives the same colors and text both times.
        If distanceArray(128) = sMaxCount Then
            lblDistance128.ForeColor = Color.Red
        Else
            lblDistance128.ForeColor = Color.Black
        End If
        lblDistance128.Text = distanceArray(128)


        If distanceArray(129) = sMaxCount Then
            lblDistance129.ForeColor = Color.Red
        Else
            lblDistance129.ForeColor = Color.Black
        End If
        lblDistance129.Text = distanceArray(129)


        ' Label numbers are the array indices themselves, not their order among the blocks.
        ' lblDistance130 is handled by the 122nd of the 130 blocks, since 130 minus 9 plus 1 is
        ' 122.
        If distanceArray(130) = sMaxCount Then
            lblDistance130.ForeColor = Color.Red
        Else
            lblDistance130.ForeColor = Color.Black
        End If
        lblDistance130.Text = distanceArray(130)


        If distanceArray(131) = sMaxCount Then
            lblDistance131.ForeColor = Color.Red
        Else
            lblDistance131.ForeColor = Color.Black
        End If
        lblDistance131.Text = distanceArray(131)


        If distanceArray(132) = sMaxCount Then
            lblDistance132.ForeColor = Color.Red
        Else
            lblDistance132.ForeColor = Color.Black
        End If
        lblDistance132.Text = distanceArray(132)


        If distanceArray(133) = sMaxCount Then
            lblDistance133.ForeColor = Color.Red
        Else
            lblDistance133.ForeColor = Color.Black
        End If
        lblDistance133.Text = distanceArray(133)


        ' Worked example of an even split: if all 130 counts equal 3, the scan sets the maximum to
        ' 3 at index 9 and never changes it, so every label, this one included, turns red and
        ' shows 3.
        If distanceArray(134) = sMaxCount Then
            lblDistance134.ForeColor = Color.Red
        Else
            lblDistance134.ForeColor = Color.Black
        End If
        lblDistance134.Text = distanceArray(134)


        If distanceArray(135) = sMaxCount Then
            lblDistance135.ForeColor = Color.Red
        Else
            lblDistance135.ForeColor = Color.Black
        End If
        lblDistance135.Text = distanceArray(135)


        If distanceArray(136) = sMaxCount Then
            lblDistance136.ForeColor = Color.Red
        Else
            lblDistance136.ForeColor = Color.Black
        End If
        lblDistance136.Text = distanceArray(136)


        ' Worked example at the end of the range: if indices 137 and 138 both hold 12 and nothing
        ' else exceeds 12, the scan sets the maximum to 12 at index 137 and passes over the equal
        ' 12 at 138. This block and the next then both turn red.
        If distanceArray(137) = sMaxCount Then
            lblDistance137.ForeColor = Color.Red
        Else
            lblDistance137.ForeColor = Color.Black
        End If
        lblDistance137.Text = distanceArray(137)


        ' This is the last index the scan covers, so this block and the loop's upper bound must
        ' change together.
        If distanceArray(138) = sMaxCount Then
            ' If index 138 alone holds the largest count, the scan reaches that value only on its
            ' last step. Every block above is still judged against it, so they are all black and
            ' only this label is red.
            lblDistance138.ForeColor = Color.Red
        Else
            ' Black here, as in every black branch, is a fixed color rather than whatever color
            ' the label had at design time, so any other starting color on a label in this range
            ' is replaced on the first call.
            lblDistance138.ForeColor = Color.Black
        End If
        ' This is the last read of distanceArray. The summary line that follows uses only
        ' sMaxCount, so it adds no new bounds requirement on the array.
        lblDistance138.Text = distanceArray(138)

        ' This shows the same maximum used for the red labels, so the figure always matches at
        ' least one red label. When all counts are zero it shows 0 and every label is red.
        lblMaxCount.Text = "最多出現次數: " & sMaxCount
    End Sub

End Class
