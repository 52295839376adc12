Partial Public Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Builds one weight row per enabled method (1 to 9) for the main numbers and another for the
    ''' special number, each row summing to 1 over numbers 1 to 49. It then averages the enabled
    ''' rows into the form-level tables, ranks the numbers by that average and prints both rankings.
    ''' loadpass is called repeatedly and reloads the form-level ResultPassArray and numberDraw, so
    ''' after the call they hold whichever year was loaded last.
    ''' </summary>
    Private Sub nextDrawAnalysis()

        ' intColumn is reused in several roles: a draw column from 1 to 7 while counting, a number
        ' from 1 to 49 in the gap loop, a number from 0 to 49 in the final averaging, and the
        ' inner index of both exchange sorts. A new use must not fall inside one of these loops.
        Dim intColumn As Short
        ' intRowNumber holds the grand total that methods 4, 5 and 6 divide by. It is a Short, so
        ' each total must stay within 32,767. With seven counts per draw in counter, that allows
        ' at most 4,681 counted draws for the main-number totals.
        Dim intRowNumber As Short
        ' inti walks the numbers 1 to 49. It runs from 0 to 49 when a method row is cleared, so
        ' that the flag in column 0 is cleared too, and from 1 to 7 when reading lastDrawArray row
        ' 1.
        Dim inti As Short
        ' intRowCount is a row of ResultPassArray while draws are read. In the final averaging it
        ' is the method row, from 1 to 9, of the local tables.
        Dim intRowCount As Short
        ' intLastDraw walks columns 1 to 7 of lastDrawArray row 1, and only method 7 uses it.
        Dim intLastDraw As Short

        ' intOdd is an Integer, not a Short. In method 6 it holds the sum of counts for one
        ' last-digit group and is reset to 0 before each of the ten groups. Dividing it with /
        ' yields a Double, so the shares keep their fractions.
        Dim intOdd As Integer

        ' intStartRow is the first ResultPassArray row that method 7 reads in the current year: 53
        ' for the first year of its loop and 1 for every later year.
        Dim intStartRow As Short

        ' These five totals are built from counter only after every counting loop has finished,
        ' and they feed methods 4, 5 and 6.
        Dim intGap40 As Short
        Dim intGap30 As Short
        Dim intGap20 As Short
        Dim intGap10 As Short
        Dim intGap0 As Short

        ' These hold one divisor per number band for method 2. They are filled from
        ' totalNumberOfDraws only when that method is enabled, and otherwise keep the zero set
        ' below.
        Dim intTotalNumber1 As Short
        Dim intTotalNumber2 As Short
        Dim intTotalNumber3 As Short
        Dim intTotalNumber4 As Short
        Dim intTotalNumber5 As Short
        Dim intTotalNumber6 As Short

        ' countSeparate fills lastDraw and lastSpecialDraw through its separateCount and
        ' separateSpecialCount parameters. Method 8 indexes them by a number's
        ' draws-since-last-seen count.
        Dim lastDraw(301) As Short
        Dim lastSpecialDraw(1001) As Short

        ' These are locals and start at zero on every call, so counts never carry over from one
        ' run to the next.
        Dim counter(50) As Short
        Dim counterSpecial(50) As Short

        ' By the end of the gap loop, these hold for each number the draws since it last appeared
        ' in any column, or since it was last the special number. They go to countSeparate as its
        ' sep and sepSpecial inputs and are used again by method 8 as array indexes.
        Dim frequencyCount(50) As Short
        Dim specialNumberFrequencyCount(50) As Short

        ' result is sized by the ReDim below before any use, and only method 7 reads or writes it.
        Dim result(,) As Short
        Dim passResult(50, 2) As Short
        ' Declaring these locals hides the form-level fields of the same names for the rest of the
        ' method. Both start at zero on every call, so any method row that is not written stays
        ' all zero, and its flag in column 0 stays zero too.
        Dim probabilityArray(10, 50) As Double
        Dim probabilitySpecialArray(10, 50) As Double

        ' These are totals of counterSpecial by parity and by the three groups used for the main
        ' numbers. They feed the special-number rows of methods 4, 5 and 6.
        Dim resultSpecialOddNumber As Short
        Dim resultSpecialEvenNumber As Short
        Dim specialNumber1and2 As Short
        Dim specialNumber3and4 As Short
        Dim specialNumber5and6 As Short

        ' countSeparate fills these per-number totals through its total and totalSpecial
        ' parameters. Only method 3 reads them, dividing each by that number's count.
        Dim resultGapArray(50) As Short
        Dim resultSpecialGapArray(50) As Short


        ' Short locals already begin at 0. These stay 0 unless method 2 fetches the band totals.
        intTotalNumber1 = 0
        intTotalNumber2 = 0
        intTotalNumber3 = 0
        intTotalNumber4 = 0
        intTotalNumber5 = 0
        intTotalNumber6 = 0

        ' Method 7 uses row 0 for the current draw and row 1 for the draw after it, in columns 1
        ' to 7.
        ReDim result(2, 8)
        ' Nothing below runs unless chkAnalysis1 is checked. Otherwise the titles and the
        ' form-level tables are left untouched.
        If chkAnalysis1.Checked = True Then
            ' lastYear is the year cursor shared by four separate loops. Each loop sets its own
            ' starting year before it runs.
            Dim lastYear As Short

            ' Both titles append the current year, read from the system clock and turned into text
            ' with CType. If neither option is checked, both titles keep their previous text.
            If opt36_49.Checked = True Then
                grpAnalysisResult.Text = "頭獎分析結果 ( 根據1976年 - " & CType(System.DateTime.Today.Year, String) & "年的攪珠結果 )"
                grpAnalysisSpecialResult.Text = "特別號碼分析結果 ( 根據1976年 - " & CType(System.DateTime.Today.Year, String) & "年的攪珠結果 )"
            ElseIf opt49Only.Checked = True Then
                grpAnalysisResult.Text = "頭獎分析結果 ( 根據2002年53期 - " & CType(System.DateTime.Today.Year, String) & "年的攪珠結果 )"
                grpAnalysisSpecialResult.Text = "特別號碼分析結果 ( 根據2002年53期 - " & CType(System.DateTime.Today.Year, String) & "年的攪珠結果 )"
            End If

            ' The wide span first counts every year from 1976 through 2002, with one loadpass call
            ' per year.
            If opt36_49.Checked = True Then
                lastYear = 1976
                Do While lastYear <= 2002

                    ' loadpass takes ResultPassArray and numberDraw by reference, so each call
                    ' reloads them for the given year. The loops then read rows 1 to numberDraw in
                    ' columns 1 to 7. "SORT" is passed on unchanged as the sortResult argument.
                    loadpass(lastYear, ResultPassArray, numberDraw, "SORT")
                    ' Years before 2002 are counted in full. A year with numberDraw = 0 gives a
                    ' loop from 1 to 0, which runs no iterations.
                    If lastYear <= 2001 Then
                        For intRowCount = 1 To numberDraw

                            For intColumn = 1 To 7
                                ' Column 7 is counted here as well. counter therefore holds
                                ' appearances in all seven columns, while counterSpecial holds
                                ' column 7 alone, and a special number is counted in both. A drawn
                                ' value outside 0 to 50 would throw IndexOutOfRangeException.
                                counter(ResultPassArray(intRowCount, intColumn)) += 1
                            Next intColumn
                            ' Column 7 is counted here as well, so each counted draw adds 7 to the
                            ' total of counter and 1 to the total of counterSpecial. Example:
                            ' 1,000 draws whose values all lie in 1 to 49 give counter a total of
                            ' 7,000 and counterSpecial a total of 1,000.
                            counterSpecial(ResultPassArray(intRowCount, 7)) += 1
                        Next intRowCount
                    ElseIf lastYear = 2002 Then
                        ' With the wider span, 2002 contributes only rows 1 to 52 here. The loop
                        ' below always starts 2002 at row 53, so no 2002 draw is counted twice.
                        ' This loop does not check numberDraw, so the 2002 data is expected to
                        ' hold at least 52 rows.
                        For intRowCount = 1 To 52

                            For intColumn = 1 To 7
                                counter(ResultPassArray(intRowCount, intColumn)) += 1
                            Next intColumn
                            counterSpecial(ResultPassArray(intRowCount, 7)) += 1
                        Next intRowCount
                    End If
                    lastYear += 1

                Loop

            End If

            ' Runs in both modes. It takes 2002 from row 53 onward and then every year up to 2009,
            ' and a year that returns no rows adds nothing.
            lastYear = 2002
            Do While lastYear <= 2009

                loadpass(lastYear, ResultPassArray, numberDraw, "SORT")
                ' If 2002 holds fewer than 53 rows, the loop from 53 to numberDraw runs no
                ' iterations and that year adds nothing.
                If lastYear = 2002 Then
                    For intRowCount = 53 To numberDraw

                        For intColumn = 1 To 7
                            counter(ResultPassArray(intRowCount, intColumn)) += 1
                        Next intColumn
                        counterSpecial(ResultPassArray(intRowCount, 7)) += 1
                    Next intRowCount
                ElseIf (lastYear >= 2003 And numberDraw > 0) Then
                    For intRowCount = 1 To numberDraw

                        For intColumn = 1 To 7
                            counter(ResultPassArray(intRowCount, intColumn)) += 1
                        Next intColumn
                        counterSpecial(ResultPassArray(intRowCount, 7)) += 1
                    Next intRowCount
                End If
                lastYear += 1

            Loop

            ' Only 2008 and 2009 feed the draws-since-last-seen counts, whichever mode is
            ' selected.
            lastYear = 2008
            ' The loop covers two years only, so a count in frequencyCount can reach at most the
            ' number of draws in those two years. Example: 100 draws in 2008 and 104 in 2009 let a
            ' count reach at most 204, which is within lastDraw's upper bound of 301.
            Do While lastYear <= 2009

                loadpass(lastYear, ResultPassArray, numberDraw, "SORT")
                ' A year that returns no rows leaves every count unchanged.
                If numberDraw > 0 Then
                    For intRowCount = 1 To numberDraw

                        ' Every number is first raised by one, and the numbers in this draw are
                        ' then reset to zero. At the end, frequencyCount(n) is the number of draws
                        ' since n last appeared in any of the seven columns, counted within the
                        ' 2008 and 2009 rows. Example: over 5 draws, a number last seen in draw 3
                        ' ends at 2, one drawn in the final draw ends at 0, and one never drawn
                        ' ends at 5. Reversing the two steps would leave each drawn number at 1
                        ' instead of 0. The figure means draws since last seen only if the rows
                        ' come in draw order.
                        For intColumn = 1 To 49
                            frequencyCount(intColumn) += 1
                            specialNumberFrequencyCount(intColumn) += 1
                        Next intColumn
                        For intColumn = 1 To 7
                            frequencyCount(ResultPassArray(intRowCount, intColumn)) = 0
                        Next intColumn
                        ' specialNumberFrequencyCount is reset only from column 7, so it counts
                        ' draws since n was last the special number.
                        specialNumberFrequencyCount(ResultPassArray(intRowCount, 7)) = 0
                    Next intRowCount
                End If

                lastYear += 1

            Loop

            ' intGap40, intGap20 and intGap30 split 1 to 49 into three disjoint groups of 17, 16
            ' and 16 numbers. intGap10 sums the 24 even numbers and intGap0 the 25 odd ones, so
            ' intGap0 + intGap10 is the total of all counts. All of these are Short, so each sum
            ' must stay within 32,767.
            intGap40 = counter(1) + counter(2) + counter(7) + counter(8) + counter(12) + counter(13) + counter(18) + counter(19) + counter(23) + counter(24) + counter(29) + counter(30) + counter(34) + counter(35) + counter(40) + counter(45) + counter(46)
            ' The three groups split 1 to 49 with no overlap: 17 + 16 + 16 = 49. So intGap40 +
            ' intGap20 + intGap30 equals intGap0 + intGap10, and method 4 divides by the same
            ' total as methods 5 and 6. counter(0) belongs to no group and is left out of every
            ' total.
            intGap20 = counter(3) + counter(4) + counter(9) + counter(10) + counter(14) + counter(15) + counter(20) + counter(25) + counter(26) + counter(31) + counter(36) + counter(37) + counter(41) + counter(42) + counter(47) + counter(48)
            intGap30 = counter(5) + counter(6) + counter(11) + counter(16) + counter(17) + counter(21) + counter(22) + counter(27) + counter(28) + counter(32) + counter(33) + counter(38) + counter(39) + counter(43) + counter(44) + counter(49)
            intGap10 = counter(2) + counter(4) + counter(6) + counter(8) + counter(10) + counter(12) + counter(14) + counter(16) + counter(18) + counter(20) + counter(22) + counter(24) + counter(26) + counter(28) + counter(30) + counter(32) + counter(34) + counter(36) + counter(38) + counter(40) + counter(42) + counter(44) + counter(46) + counter(48)
            intGap0 = counter(1) + counter(3) + counter(5) + counter(7) + counter(9) + counter(11) + counter(13) + counter(15) + counter(17) + counter(19) + counter(21) + counter(23) + counter(25) + counter(27) + counter(29) + counter(31) + counter(33) + counter(35) + counter(37) + counter(39) + counter(41) + counter(43) + counter(45) + counter(47) + counter(49)

            ' The same three groups as intGap40, intGap20 and intGap30, in that order, applied to
            ' the special-number counts.
            specialNumber1and2 = counterSpecial(1) + counterSpecial(2) + counterSpecial(7) + counterSpecial(8) + counterSpecial(12) + counterSpecial(13) + counterSpecial(18) + counterSpecial(19) + counterSpecial(23) + counterSpecial(24) + counterSpecial(29) + counterSpecial(30) + counterSpecial(34) + counterSpecial(35) + counterSpecial(40) + counterSpecial(45) + counterSpecial(46)
            specialNumber3and4 = counterSpecial(3) + counterSpecial(4) + counterSpecial(9) + counterSpecial(10) + counterSpecial(14) + counterSpecial(15) + counterSpecial(20) + counterSpecial(25) + counterSpecial(26) + counterSpecial(31) + counterSpecial(36) + counterSpecial(37) + counterSpecial(41) + counterSpecial(42) + counterSpecial(47) + counterSpecial(48)
            specialNumber5and6 = counterSpecial(5) + counterSpecial(6) + counterSpecial(11) + counterSpecial(16) + counterSpecial(17) + counterSpecial(21) + counterSpecial(22) + counterSpecial(27) + counterSpecial(28) + counterSpecial(32) + counterSpecial(33) + counterSpecial(38) + counterSpecial(39) + counterSpecial(43) + counterSpecial(44) + counterSpecial(49)

            ' resultSpecialEvenNumber plus resultSpecialOddNumber is the total of counterSpecial
            ' over 1 to 49, which is one per counted draw. Example: 1,000 draws whose special
            ' numbers all lie in 1 to 49 make the two sum to 1,000.
            resultSpecialEvenNumber = counterSpecial(2) + counterSpecial(4) + counterSpecial(6) + counterSpecial(8) + counterSpecial(10) + counterSpecial(12) + counterSpecial(14) + counterSpecial(16) + counterSpecial(18) + counterSpecial(20) + counterSpecial(22) + counterSpecial(24) + counterSpecial(26) + counterSpecial(28) + counterSpecial(30) + counterSpecial(32) + counterSpecial(34) + counterSpecial(36) + counterSpecial(38) + counterSpecial(40) + counterSpecial(42) + counterSpecial(44) + counterSpecial(46) + counterSpecial(48)
            resultSpecialOddNumber = counterSpecial(1) + counterSpecial(3) + counterSpecial(5) + counterSpecial(7) + counterSpecial(9) + counterSpecial(11) + counterSpecial(13) + counterSpecial(15) + counterSpecial(17) + counterSpecial(19) + counterSpecial(21) + counterSpecial(23) + counterSpecial(25) + counterSpecial(27) + counterSpecial(29) + counterSpecial(31) + counterSpecial(33) + counterSpecial(35) + counterSpecial(37) + counterSpecial(39) + counterSpecial(41) + counterSpecial(43) + counterSpecial(45) + counterSpecial(47) + counterSpecial(49)

            If chkAnalysis1.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Column 0 = 1 marks the method as enabled, and the final averaging counts these
                ' flags. This block is reached only with chkAnalysis1 checked, so method 1 is
                ' always on.
                probabilityArray(1, 0) = 1
                probabilitySpecialArray(1, 0) = 1
                ' chkAnalysis0 is not one of the nine method rows, so it never changes the count
                ' of enabled methods that the final average divides by. Its only effects are the
                ' wider share here and the zeroing after averaging.
                If chkAnalysis0.CheckState = System.Windows.Forms.CheckState.Checked Then
                    For inti = 1 To 49
                        ' With chkAnalysis0 on, the seven numbers of lastDrawArray row 1 are
                        ' zeroed at the end. Each of the remaining 42 numbers gets 1/42, so the
                        ' row still sums to 1; otherwise each number gets 1/49.
                        probabilityArray(1, inti) = (1 / (49 - 7))
                        ' Example: 1/42 is about 0.0238, against about 0.0204 for 1/49. Every
                        ' number gets the same value either way, so method 1 shifts every averaged
                        ' score by the same amount and never reorders the ranking by itself.
                        probabilitySpecialArray(1, inti) = (1 / (49 - 7))
                    Next inti
                Else
                    For inti = 1 To 49
                        ' 49 × 1/49 = 1, so this row already sums to 1 without the normalisation
                        ' pass that the other methods run.
                        probabilityArray(1, inti) = (1 / 49)
                        probabilitySpecialArray(1, inti) = (1 / 49)
                    Next inti
                End If
            Else
                For inti = 0 To 49
                    probabilityArray(1, inti) = 0
                    probabilitySpecialArray(1, inti) = 0
                Next inti
            End If

            ' Method 2 weights each number by how often it was counted. The count is scaled by the
            ' divisor for its band and then normalised.
            If chkAnalysis2.CheckState = System.Windows.Forms.CheckState.Checked Then
                probabilityArray(2, 0) = 1
                probabilitySpecialArray(2, 0) = 1
                ' One divisor is fetched per band of numbers. In the 36_49 mode each number is
                ' divided by the figure for its band: 1–36, 37–40, 41–42, 43–45, 46–47 or 48–49.
                intTotalNumber1 = totalNumberOfDraws("1_36")
                intTotalNumber2 = totalNumberOfDraws("37_40")
                intTotalNumber3 = totalNumberOfDraws("41_42")
                intTotalNumber4 = totalNumberOfDraws("43_45")
                intTotalNumber5 = totalNumberOfDraws("46_47")
                intTotalNumber6 = totalNumberOfDraws("48_49")
                ' The option buttons choose between per-band divisors and a single shared divisor
                ' for every number.
                If opt36_49.Checked = True Then
                    ' counter includes column 7, so each of these counts mixes main and special
                    ' appearances.
                    probabilityArray(2, 1) = counter(1) / intTotalNumber1
                    probabilityArray(2, 2) = counter(2) / intTotalNumber1
                    probabilityArray(2, 3) = counter(3) / intTotalNumber1
                    probabilityArray(2, 4) = counter(4) / intTotalNumber1
                    probabilityArray(2, 5) = counter(5) / intTotalNumber1
                    probabilityArray(2, 6) = counter(6) / intTotalNumber1
                    probabilityArray(2, 7) = counter(7) / intTotalNumber1
                    probabilityArray(2, 8) = counter(8) / intTotalNumber1
                    probabilityArray(2, 9) = counter(9) / intTotalNumber1
                    probabilityArray(2, 10) = counter(10) / intTotalNumber1
                    probabilityArray(2, 11) = counter(11) / intTotalNumber1
                    probabilityArray(2, 12) = counter(12) / intTotalNumber1
                    probabilityArray(2, 13) = counter(13) / intTotalNumber1
                    probabilityArray(2, 14) = counter(14) / intTotalNumber1
                    probabilityArray(2, 15) = counter(15) / intTotalNumber1
                    probabilityArray(2, 16) = counter(16) / intTotalNumber1
                    probabilityArray(2, 17) = counter(17) / intTotalNumber1
                    probabilityArray(2, 18) = counter(18) / intTotalNumber1
                    probabilityArray(2, 19) = counter(19) / intTotalNumber1
                    probabilityArray(2, 20) = counter(20) / intTotalNumber1
                    probabilityArray(2, 21) = counter(21) / intTotalNumber1
                    probabilityArray(2, 22) = counter(22) / intTotalNumber1
                    probabilityArray(2, 23) = counter(23) / intTotalNumber1
                    probabilityArray(2, 24) = counter(24) / intTotalNumber1
                    probabilityArray(2, 25) = counter(25) / intTotalNumber1
                    probabilityArray(2, 26) = counter(26) / intTotalNumber1
                    probabilityArray(2, 27) = counter(27) / intTotalNumber1
                    probabilityArray(2, 28) = counter(28) / intTotalNumber1
                    probabilityArray(2, 29) = counter(29) / intTotalNumber1
                    probabilityArray(2, 30) = counter(30) / intTotalNumber1
                    probabilityArray(2, 31) = counter(31) / intTotalNumber1
                    probabilityArray(2, 32) = counter(32) / intTotalNumber1
                    probabilityArray(2, 33) = counter(33) / intTotalNumber1
                    probabilityArray(2, 34) = counter(34) / intTotalNumber1
                    probabilityArray(2, 35) = counter(35) / intTotalNumber1
                    probabilityArray(2, 36) = counter(36) / intTotalNumber1
                    ' Numbers 37 to 40 are divided by the second band's total, so a number in a
                    ' smaller band can outscore a number in 1 to 36 that has the same count.
                    ' Example: a count of 60 over a divisor of 1,200 gives 0.05, but over 2,400
                    ' gives 0.025.
                    probabilityArray(2, 37) = counter(37) / intTotalNumber2
                    probabilityArray(2, 38) = counter(38) / intTotalNumber2
                    probabilityArray(2, 39) = counter(39) / intTotalNumber2
                    probabilityArray(2, 40) = counter(40) / intTotalNumber2
                    probabilityArray(2, 41) = counter(41) / intTotalNumber3
                    probabilityArray(2, 42) = counter(42) / intTotalNumber3
                    probabilityArray(2, 43) = counter(43) / intTotalNumber4
                    probabilityArray(2, 44) = counter(44) / intTotalNumber4
                    probabilityArray(2, 45) = counter(45) / intTotalNumber4
                    probabilityArray(2, 46) = counter(46) / intTotalNumber5
                    probabilityArray(2, 47) = counter(47) / intTotalNumber5
                    probabilityArray(2, 48) = counter(48) / intTotalNumber6
                    probabilityArray(2, 49) = counter(49) / intTotalNumber6

                    ' The special row reuses the same band divisors but takes its counts from
                    ' counterSpecial alone.
                    probabilitySpecialArray(2, 1) = counterSpecial(1) / intTotalNumber1
                    probabilitySpecialArray(2, 2) = counterSpecial(2) / intTotalNumber1
                    probabilitySpecialArray(2, 3) = counterSpecial(3) / intTotalNumber1
                    probabilitySpecialArray(2, 4) = counterSpecial(4) / intTotalNumber1
                    probabilitySpecialArray(2, 5) = counterSpecial(5) / intTotalNumber1
                    probabilitySpecialArray(2, 6) = counterSpecial(6) / intTotalNumber1
                    probabilitySpecialArray(2, 7) = counterSpecial(7) / intTotalNumber1
                    probabilitySpecialArray(2, 8) = counterSpecial(8) / intTotalNumber1
                    probabilitySpecialArray(2, 9) = counterSpecial(9) / intTotalNumber1
                    probabilitySpecialArray(2, 10) = counterSpecial(10) / intTotalNumber1
                    probabilitySpecialArray(2, 11) = counterSpecial(11) / intTotalNumber1
                    probabilitySpecialArray(2, 12) = counterSpecial(12) / intTotalNumber1
                    probabilitySpecialArray(2, 13) = counterSpecial(13) / intTotalNumber1
                    probabilitySpecialArray(2, 14) = counterSpecial(14) / intTotalNumber1
                    probabilitySpecialArray(2, 15) = counterSpecial(15) / intTotalNumber1
                    probabilitySpecialArray(2, 16) = counterSpecial(16) / intTotalNumber1
                    probabilitySpecialArray(2, 17) = counterSpecial(17) / intTotalNumber1
                    probabilitySpecialArray(2, 18) = counterSpecial(18) / intTotalNumber1
                    probabilitySpecialArray(2, 19) = counterSpecial(19) / intTotalNumber1
                    probabilitySpecialArray(2, 20) = counterSpecial(20) / intTotalNumber1
                    probabilitySpecialArray(2, 21) = counterSpecial(21) / intTotalNumber1
                    probabilitySpecialArray(2, 22) = counterSpecial(22) / intTotalNumber1
                    probabilitySpecialArray(2, 23) = counterSpecial(23) / intTotalNumber1
                    probabilitySpecialArray(2, 24) = counterSpecial(24) / intTotalNumber1
                    probabilitySpecialArray(2, 25) = counterSpecial(25) / intTotalNumber1
                    probabilitySpecialArray(2, 26) = counterSpecial(26) / intTotalNumber1
                    probabilitySpecialArray(2, 27) = counterSpecial(27) / intTotalNumber1
                    probabilitySpecialArray(2, 28) = counterSpecial(28) / intTotalNumber1
                    probabilitySpecialArray(2, 29) = counterSpecial(29) / intTotalNumber1
                    probabilitySpecialArray(2, 30) = counterSpecial(30) / intTotalNumber1
                    probabilitySpecialArray(2, 31) = counterSpecial(31) / intTotalNumber1
                    probabilitySpecialArray(2, 32) = counterSpecial(32) / intTotalNumber1
                    probabilitySpecialArray(2, 33) = counterSpecial(33) / intTotalNumber1
                    probabilitySpecialArray(2, 34) = counterSpecial(34) / intTotalNumber1
                    probabilitySpecialArray(2, 35) = counterSpecial(35) / intTotalNumber1
                    probabilitySpecialArray(2, 36) = counterSpecial(36) / intTotalNumber1
                    probabilitySpecialArray(2, 37) = counterSpecial(37) / intTotalNumber2
                    probabilitySpecialArray(2, 38) = counterSpecial(38) / intTotalNumber2
                    probabilitySpecialArray(2, 39) = counterSpecial(39) / intTotalNumber2
                    probabilitySpecialArray(2, 40) = counterSpecial(40) / intTotalNumber2
                    probabilitySpecialArray(2, 41) = counterSpecial(41) / intTotalNumber3
                    probabilitySpecialArray(2, 42) = counterSpecial(42) / intTotalNumber3
                    probabilitySpecialArray(2, 43) = counterSpecial(43) / intTotalNumber4
                    probabilitySpecialArray(2, 44) = counterSpecial(44) / intTotalNumber4
                    probabilitySpecialArray(2, 45) = counterSpecial(45) / intTotalNumber4
                    probabilitySpecialArray(2, 46) = counterSpecial(46) / intTotalNumber5
                    probabilitySpecialArray(2, 47) = counterSpecial(47) / intTotalNumber5
                    probabilitySpecialArray(2, 48) = counterSpecial(48) / intTotalNumber6
                    probabilitySpecialArray(2, 49) = counterSpecial(49) / intTotalNumber6
                ElseIf opt49Only.Checked = True Then
                    ' In the 49-only mode every count shares one divisor, which the normalisation
                    ' below cancels. The result is simply each number's share of all counts.
                    ' Example: counter(5) = 60 out of 2,940 in total gives 60 / 2,940 ≈ 0.0204,
                    ' whatever intTotalNumber6 is.
                    probabilityArray(2, 1) = counter(1) / intTotalNumber6
                    probabilityArray(2, 2) = counter(2) / intTotalNumber6
                    probabilityArray(2, 3) = counter(3) / intTotalNumber6
                    probabilityArray(2, 4) = counter(4) / intTotalNumber6
                    probabilityArray(2, 5) = counter(5) / intTotalNumber6
                    probabilityArray(2, 6) = counter(6) / intTotalNumber6
                    probabilityArray(2, 7) = counter(7) / intTotalNumber6
                    probabilityArray(2, 8) = counter(8) / intTotalNumber6
                    probabilityArray(2, 9) = counter(9) / intTotalNumber6
                    probabilityArray(2, 10) = counter(10) / intTotalNumber6

                    probabilityArray(2, 11) = counter(11) / intTotalNumber6
                    probabilityArray(2, 12) = counter(12) / intTotalNumber6
                    probabilityArray(2, 13) = counter(13) / intTotalNumber6
                    probabilityArray(2, 14) = counter(14) / intTotalNumber6
                    probabilityArray(2, 15) = counter(15) / intTotalNumber6
                    probabilityArray(2, 16) = counter(16) / intTotalNumber6
                    probabilityArray(2, 17) = counter(17) / intTotalNumber6
                    probabilityArray(2, 18) = counter(18) / intTotalNumber6
                    probabilityArray(2, 19) = counter(19) / intTotalNumber6
                    probabilityArray(2, 20) = counter(20) / intTotalNumber6

                    probabilityArray(2, 21) = counter(21) / intTotalNumber6
                    probabilityArray(2, 22) = counter(22) / intTotalNumber6
                    probabilityArray(2, 23) = counter(23) / intTotalNumber6
                    probabilityArray(2, 24) = counter(24) / intTotalNumber6
                    probabilityArray(2, 25) = counter(25) / intTotalNumber6
                    probabilityArray(2, 26) = counter(26) / intTotalNumber6
                    probabilityArray(2, 27) = counter(27) / intTotalNumber6
                    probabilityArray(2, 28) = counter(28) / intTotalNumber6
                    probabilityArray(2, 29) = counter(29) / intTotalNumber6
                    probabilityArray(2, 30) = counter(30) / intTotalNumber6

                    probabilityArray(2, 31) = counter(31) / intTotalNumber6
                    probabilityArray(2, 32) = counter(32) / intTotalNumber6
                    probabilityArray(2, 33) = counter(33) / intTotalNumber6
                    probabilityArray(2, 34) = counter(34) / intTotalNumber6
                    probabilityArray(2, 35) = counter(35) / intTotalNumber6
                    probabilityArray(2, 36) = counter(36) / intTotalNumber6
                    probabilityArray(2, 37) = counter(37) / intTotalNumber6
                    probabilityArray(2, 38) = counter(38) / intTotalNumber6
                    probabilityArray(2, 39) = counter(39) / intTotalNumber6
                    probabilityArray(2, 40) = counter(40) / intTotalNumber6

                    probabilityArray(2, 41) = counter(41) / intTotalNumber6
                    probabilityArray(2, 42) = counter(42) / intTotalNumber6
                    probabilityArray(2, 43) = counter(43) / intTotalNumber6
                    probabilityArray(2, 44) = counter(44) / intTotalNumber6
                    probabilityArray(2, 45) = counter(45) / intTotalNumber6
                    probabilityArray(2, 46) = counter(46) / intTotalNumber6
                    probabilityArray(2, 47) = counter(47) / intTotalNumber6
                    probabilityArray(2, 48) = counter(48) / intTotalNumber6
                    probabilityArray(2, 49) = counter(49) / intTotalNumber6

                    ' As in the main row, the shared divisor cancels in the normalisation. Each
                    ' special number's entry ends up as its share of all special counts.
                    probabilitySpecialArray(2, 1) = counterSpecial(1) / intTotalNumber6
                    probabilitySpecialArray(2, 2) = counterSpecial(2) / intTotalNumber6
                    probabilitySpecialArray(2, 3) = counterSpecial(3) / intTotalNumber6
                    probabilitySpecialArray(2, 4) = counterSpecial(4) / intTotalNumber6
                    probabilitySpecialArray(2, 5) = counterSpecial(5) / intTotalNumber6
                    probabilitySpecialArray(2, 6) = counterSpecial(6) / intTotalNumber6
                    probabilitySpecialArray(2, 7) = counterSpecial(7) / intTotalNumber6
                    probabilitySpecialArray(2, 8) = counterSpecial(8) / intTotalNumber6
                    probabilitySpecialArray(2, 9) = counterSpecial(9) / intTotalNumber6
                    probabilitySpecialArray(2, 10) = counterSpecial(10) / intTotalNumber6
                    probabilitySpecialArray(2, 11) = counterSpecial(11) / intTotalNumber6
                    probabilitySpecialArray(2, 12) = counterSpecial(12) / intTotalNumber6
                    probabilitySpecialArray(2, 13) = counterSpecial(13) / intTotalNumber6
                    probabilitySpecialArray(2, 14) = counterSpecial(14) / intTotalNumber6
                    probabilitySpecialArray(2, 15) = counterSpecial(15) / intTotalNumber6
                    probabilitySpecialArray(2, 16) = counterSpecial(16) / intTotalNumber6
                    probabilitySpecialArray(2, 17) = counterSpecial(17) / intTotalNumber6
                    probabilitySpecialArray(2, 18) = counterSpecial(18) / intTotalNumber6
                    probabilitySpecialArray(2, 19) = counterSpecial(19) / intTotalNumber6
                    probabilitySpecialArray(2, 20) = counterSpecial(20) / intTotalNumber6
                    probabilitySpecialArray(2, 21) = counterSpecial(21) / intTotalNumber6
                    probabilitySpecialArray(2, 22) = counterSpecial(22) / intTotalNumber6
                    probabilitySpecialArray(2, 23) = counterSpecial(23) / intTotalNumber6
                    probabilitySpecialArray(2, 24) = counterSpecial(24) / intTotalNumber6
                    probabilitySpecialArray(2, 25) = counterSpecial(25) / intTotalNumber6
                    probabilitySpecialArray(2, 26) = counterSpecial(26) / intTotalNumber6
                    probabilitySpecialArray(2, 27) = counterSpecial(27) / intTotalNumber6
                    probabilitySpecialArray(2, 28) = counterSpecial(28) / intTotalNumber6
                    probabilitySpecialArray(2, 29) = counterSpecial(29) / intTotalNumber6
                    probabilitySpecialArray(2, 30) = counterSpecial(30) / intTotalNumber6
                    probabilitySpecialArray(2, 31) = counterSpecial(31) / intTotalNumber6
                    probabilitySpecialArray(2, 32) = counterSpecial(32) / intTotalNumber6
                    probabilitySpecialArray(2, 33) = counterSpecial(33) / intTotalNumber6
                    probabilitySpecialArray(2, 34) = counterSpecial(34) / intTotalNumber6
                    probabilitySpecialArray(2, 35) = counterSpecial(35) / intTotalNumber6
                    probabilitySpecialArray(2, 36) = counterSpecial(36) / intTotalNumber6
                    probabilitySpecialArray(2, 37) = counterSpecial(37) / intTotalNumber6
                    probabilitySpecialArray(2, 38) = counterSpecial(38) / intTotalNumber6
                    probabilitySpecialArray(2, 39) = counterSpecial(39) / intTotalNumber6
                    probabilitySpecialArray(2, 40) = counterSpecial(40) / intTotalNumber6
                    probabilitySpecialArray(2, 41) = counterSpecial(41) / intTotalNumber6
                    probabilitySpecialArray(2, 42) = counterSpecial(42) / intTotalNumber6
                    probabilitySpecialArray(2, 43) = counterSpecial(43) / intTotalNumber6
                    probabilitySpecialArray(2, 44) = counterSpecial(44) / intTotalNumber6
                    probabilitySpecialArray(2, 45) = counterSpecial(45) / intTotalNumber6
                    probabilitySpecialArray(2, 46) = counterSpecial(46) / intTotalNumber6
                    probabilitySpecialArray(2, 47) = counterSpecial(47) / intTotalNumber6
                    probabilitySpecialArray(2, 48) = counterSpecial(48) / intTotalNumber6
                    probabilitySpecialArray(2, 49) = counterSpecial(49) / intTotalNumber6
                End If
                ' Row 0, column 0 is scratch space for the row total. Dividing by it makes the row
                ' sum to 1, so every method carries equal weight in the final average. A zero
                ' divisor here or in the divisions above gives Infinity or NaN in Double
                ' arithmetic rather than an exception, and that value carries into the ranking.
                probabilityArray(0, 0) = 0
                probabilitySpecialArray(0, 0) = 0
                ' The first pass sums the 49 raw entries into the scratch cell, and the second
                ' pass divides each entry by that sum. Example: raw values 0.5, 1.0 and 0.5 sum to
                ' 2.0 and become 0.25, 0.5 and 0.25.
                For inti = 1 To 49
                    probabilityArray(0, 0) = probabilityArray(0, 0) + probabilityArray(2, inti)
                    probabilitySpecialArray(0, 0) = probabilitySpecialArray(0, 0) +
                    probabilitySpecialArray(2, inti)
                Next inti
                For inti = 1 To 49
                    probabilityArray(2, inti) = probabilityArray(2, inti) / probabilityArray(0, 0)
                    probabilitySpecialArray(2, inti) = probabilitySpecialArray(2, inti) /
                    probabilitySpecialArray(0, 0)
                Next inti
            Else
                ' Clearing starts at column 0, so the flag is cleared too. A disabled method then
                ' adds nothing to the scores and is not counted in the divisor of the final
                ' average.
                For inti = 0 To 49
                    probabilityArray(2, inti) = 0
                    probabilitySpecialArray(2, inti) = 0
                Next inti
            End If

            If chkAnalysis6.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Numbers are grouped by last digit, and each group's share of all counts is split
                ' evenly among its members, so the row sums to 1. Example: if the group 7, 17, 27,
                ' 37, 47 holds 2,400 of 24,000 counts, each of them gets 0.1 / 5 = 0.02.
                intRowNumber = intGap0 + intGap10
                ' Only the main row's flag is set here. The special row's flag is set further
                ' down, once the special total has been computed.
                probabilityArray(6, 0) = 1
                ' Each group sum starts again from 0. Without the reset, one group's counts would
                ' carry into the next group's share.
                intOdd = 0
                intOdd = intOdd + counter(1)
                intOdd = intOdd + counter(11)
                intOdd = intOdd + counter(21)
                intOdd = intOdd + counter(31)
                intOdd = intOdd + counter(41)
                ' Division runs left to right: intOdd / intRowNumber is the group's share, and / 5
                ' splits it across the five members. Example: 1,750 / 35,000 = 0.05, and 0.05 / 5
                ' = 0.01 for each of 1, 11, 21, 31 and 41.
                probabilityArray(6, 1) = intOdd / intRowNumber / 5
                probabilityArray(6, 11) = intOdd / intRowNumber / 5
                probabilityArray(6, 21) = intOdd / intRowNumber / 5
                probabilityArray(6, 31) = intOdd / intRowNumber / 5
                probabilityArray(6, 41) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counter(2)
                intOdd = intOdd + counter(12)
                intOdd = intOdd + counter(22)
                intOdd = intOdd + counter(32)
                intOdd = intOdd + counter(42)
                probabilityArray(6, 2) = intOdd / intRowNumber / 5
                probabilityArray(6, 12) = intOdd / intRowNumber / 5
                probabilityArray(6, 22) = intOdd / intRowNumber / 5
                probabilityArray(6, 32) = intOdd / intRowNumber / 5
                probabilityArray(6, 42) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counter(3)
                intOdd = intOdd + counter(13)
                intOdd = intOdd + counter(23)
                intOdd = intOdd + counter(33)
                intOdd = intOdd + counter(43)
                probabilityArray(6, 3) = intOdd / intRowNumber / 5
                probabilityArray(6, 13) = intOdd / intRowNumber / 5
                probabilityArray(6, 23) = intOdd / intRowNumber / 5
                probabilityArray(6, 33) = intOdd / intRowNumber / 5
                probabilityArray(6, 43) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counter(4)
                intOdd = intOdd + counter(14)
                intOdd = intOdd + counter(24)
                intOdd = intOdd + counter(34)
                intOdd = intOdd + counter(44)
                probabilityArray(6, 4) = intOdd / intRowNumber / 5
                probabilityArray(6, 14) = intOdd / intRowNumber / 5
                probabilityArray(6, 24) = intOdd / intRowNumber / 5
                probabilityArray(6, 34) = intOdd / intRowNumber / 5
                probabilityArray(6, 44) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counter(5)
                intOdd = intOdd + counter(15)
                intOdd = intOdd + counter(25)
                intOdd = intOdd + counter(35)
                intOdd = intOdd + counter(45)
                probabilityArray(6, 5) = intOdd / intRowNumber / 5
                probabilityArray(6, 15) = intOdd / intRowNumber / 5
                probabilityArray(6, 25) = intOdd / intRowNumber / 5
                probabilityArray(6, 35) = intOdd / intRowNumber / 5
                probabilityArray(6, 45) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counter(6)
                intOdd = intOdd + counter(16)
                intOdd = intOdd + counter(26)
                intOdd = intOdd + counter(36)
                intOdd = intOdd + counter(46)
                probabilityArray(6, 6) = intOdd / intRowNumber / 5
                probabilityArray(6, 16) = intOdd / intRowNumber / 5
                probabilityArray(6, 26) = intOdd / intRowNumber / 5
                probabilityArray(6, 36) = intOdd / intRowNumber / 5
                probabilityArray(6, 46) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counter(7)
                intOdd = intOdd + counter(17)
                intOdd = intOdd + counter(27)
                intOdd = intOdd + counter(37)
                intOdd = intOdd + counter(47)
                probabilityArray(6, 7) = intOdd / intRowNumber / 5
                probabilityArray(6, 17) = intOdd / intRowNumber / 5
                probabilityArray(6, 27) = intOdd / intRowNumber / 5
                probabilityArray(6, 37) = intOdd / intRowNumber / 5
                probabilityArray(6, 47) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counter(8)
                intOdd = intOdd + counter(18)
                intOdd = intOdd + counter(28)
                intOdd = intOdd + counter(38)
                intOdd = intOdd + counter(48)
                probabilityArray(6, 8) = intOdd / intRowNumber / 5
                probabilityArray(6, 18) = intOdd / intRowNumber / 5
                probabilityArray(6, 28) = intOdd / intRowNumber / 5
                probabilityArray(6, 38) = intOdd / intRowNumber / 5
                probabilityArray(6, 48) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counter(9)
                intOdd = intOdd + counter(19)
                intOdd = intOdd + counter(29)
                intOdd = intOdd + counter(39)
                intOdd = intOdd + counter(49)
                probabilityArray(6, 9) = intOdd / intRowNumber / 5
                probabilityArray(6, 19) = intOdd / intRowNumber / 5
                probabilityArray(6, 29) = intOdd / intRowNumber / 5
                probabilityArray(6, 39) = intOdd / intRowNumber / 5
                probabilityArray(6, 49) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counter(10)
                intOdd = intOdd + counter(20)
                intOdd = intOdd + counter(30)
                intOdd = intOdd + counter(40)
                ' Last digit 0 has only four members (10, 20, 30, 40), hence the divisor 4 instead
                ' of 5.
                probabilityArray(6, 10) = intOdd / intRowNumber / 4
                ' Nine groups of five and one group of four cover 45 + 4 = 49 numbers. Each
                ' group's full share is handed out, so the row sums to 1 without a normalisation
                ' pass.
                probabilityArray(6, 20) = intOdd / intRowNumber / 4
                probabilityArray(6, 30) = intOdd / intRowNumber / 4
                probabilityArray(6, 40) = intOdd / intRowNumber / 4

                ' The total of all special-number counts, taken from counterSpecial.
                intRowNumber = resultSpecialOddNumber + resultSpecialEvenNumber
                ' The special row divides counterSpecial group sums by the special total, so its
                ' ten shares also sum to 1 across the 49 numbers.
                probabilitySpecialArray(6, 0) = 1
                ' The ten special groups follow the main layout exactly, including the four-member
                ' group for last digit 0 at the end.
                intOdd = 0
                intOdd = intOdd + counterSpecial(1)
                intOdd = intOdd + counterSpecial(11)
                intOdd = intOdd + counterSpecial(21)
                intOdd = intOdd + counterSpecial(31)
                intOdd = intOdd + counterSpecial(41)
                probabilitySpecialArray(6, 1) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 11) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 21) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 31) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 41) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counterSpecial(2)
                intOdd = intOdd + counterSpecial(12)
                intOdd = intOdd + counterSpecial(22)
                intOdd = intOdd + counterSpecial(32)
                intOdd = intOdd + counterSpecial(42)
                probabilitySpecialArray(6, 2) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 12) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 22) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 32) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 42) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counterSpecial(3)
                intOdd = intOdd + counterSpecial(13)
                intOdd = intOdd + counterSpecial(23)
                intOdd = intOdd + counterSpecial(33)
                intOdd = intOdd + counterSpecial(43)
                probabilitySpecialArray(6, 3) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 13) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 23) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 33) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 43) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counterSpecial(4)
                intOdd = intOdd + counterSpecial(14)
                intOdd = intOdd + counterSpecial(24)
                intOdd = intOdd + counterSpecial(34)
                intOdd = intOdd + counterSpecial(44)
                probabilitySpecialArray(6, 4) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 14) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 24) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 34) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 44) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counterSpecial(5)
                intOdd = intOdd + counterSpecial(15)
                intOdd = intOdd + counterSpecial(25)
                intOdd = intOdd + counterSpecial(35)
                intOdd = intOdd + counterSpecial(45)
                probabilitySpecialArray(6, 5) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 15) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 25) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 35) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 45) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counterSpecial(6)
                intOdd = intOdd + counterSpecial(16)
                intOdd = intOdd + counterSpecial(26)
                intOdd = intOdd + counterSpecial(36)
                intOdd = intOdd + counterSpecial(46)
                probabilitySpecialArray(6, 6) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 16) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 26) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 36) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 46) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counterSpecial(7)
                intOdd = intOdd + counterSpecial(17)
                intOdd = intOdd + counterSpecial(27)
                intOdd = intOdd + counterSpecial(37)
                intOdd = intOdd + counterSpecial(47)
                probabilitySpecialArray(6, 7) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 17) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 27) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 37) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 47) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counterSpecial(8)
                intOdd = intOdd + counterSpecial(18)
                intOdd = intOdd + counterSpecial(28)
                intOdd = intOdd + counterSpecial(38)
                intOdd = intOdd + counterSpecial(48)
                probabilitySpecialArray(6, 8) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 18) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 28) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 38) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 48) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counterSpecial(9)
                intOdd = intOdd + counterSpecial(19)
                intOdd = intOdd + counterSpecial(29)
                intOdd = intOdd + counterSpecial(39)
                intOdd = intOdd + counterSpecial(49)
                probabilitySpecialArray(6, 9) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 19) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 29) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 39) = intOdd / intRowNumber / 5
                probabilitySpecialArray(6, 49) = intOdd / intRowNumber / 5
                intOdd = 0
                intOdd = intOdd + counterSpecial(10)
                intOdd = intOdd + counterSpecial(20)
                intOdd = intOdd + counterSpecial(30)
                intOdd = intOdd + counterSpecial(40)
                probabilitySpecialArray(6, 10) = intOdd / intRowNumber / 4
                probabilitySpecialArray(6, 20) = intOdd / intRowNumber / 4
                probabilitySpecialArray(6, 30) = intOdd / intRowNumber / 4
                probabilitySpecialArray(6, 40) = intOdd / intRowNumber / 4
            Else
                ' As in the other disabled branches, clearing from column 0 removes the flag along
                ' with the weights.
                For inti = 0 To 49
                    probabilityArray(6, inti) = 0
                    probabilitySpecialArray(6, inti) = 0
                Next inti
            End If

            If chkAnalysis4.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Each group's share of all counts is split evenly across its members. The
                ' divisors 17, 16 and 16 are the group sizes, so the row sums to 1. Example:
                ' intGap40 = 170 out of 500 gives each of its 17 numbers 170 / 500 / 17 = 0.02.
                intRowNumber = intGap40 + intGap30 + intGap20
                ' Only the main row's flag is set here. The special row's flag follows once its
                ' own total is known.
                probabilityArray(4, 0) = 1
                probabilityArray(4, 1) = intGap40 / intRowNumber / 17
                probabilityArray(4, 2) = intGap40 / intRowNumber / 17
                probabilityArray(4, 7) = intGap40 / intRowNumber / 17
                probabilityArray(4, 8) = intGap40 / intRowNumber / 17
                probabilityArray(4, 12) = intGap40 / intRowNumber / 17
                probabilityArray(4, 13) = intGap40 / intRowNumber / 17
                probabilityArray(4, 18) = intGap40 / intRowNumber / 17
                probabilityArray(4, 19) = intGap40 / intRowNumber / 17
                probabilityArray(4, 23) = intGap40 / intRowNumber / 17
                probabilityArray(4, 24) = intGap40 / intRowNumber / 17
                probabilityArray(4, 29) = intGap40 / intRowNumber / 17
                probabilityArray(4, 30) = intGap40 / intRowNumber / 17
                probabilityArray(4, 34) = intGap40 / intRowNumber / 17
                probabilityArray(4, 35) = intGap40 / intRowNumber / 17
                probabilityArray(4, 40) = intGap40 / intRowNumber / 17
                probabilityArray(4, 45) = intGap40 / intRowNumber / 17
                probabilityArray(4, 46) = intGap40 / intRowNumber / 17

                ' Each of the sixteen numbers in intGap30's group receives a sixteenth of that
                ' group's share. Example: 160 out of 500 gives 160 / 500 / 16 = 0.02.
                probabilityArray(4, 5) = intGap30 / intRowNumber / 16
                probabilityArray(4, 6) = intGap30 / intRowNumber / 16
                probabilityArray(4, 11) = intGap30 / intRowNumber / 16
                probabilityArray(4, 16) = intGap30 / intRowNumber / 16
                probabilityArray(4, 17) = intGap30 / intRowNumber / 16
                probabilityArray(4, 21) = intGap30 / intRowNumber / 16
                probabilityArray(4, 22) = intGap30 / intRowNumber / 16
                probabilityArray(4, 27) = intGap30 / intRowNumber / 16
                probabilityArray(4, 28) = intGap30 / intRowNumber / 16
                probabilityArray(4, 32) = intGap30 / intRowNumber / 16
                probabilityArray(4, 33) = intGap30 / intRowNumber / 16
                probabilityArray(4, 38) = intGap30 / intRowNumber / 16
                probabilityArray(4, 39) = intGap30 / intRowNumber / 16
                probabilityArray(4, 43) = intGap30 / intRowNumber / 16
                probabilityArray(4, 44) = intGap30 / intRowNumber / 16
                probabilityArray(4, 49) = intGap30 / intRowNumber / 16

                ' Each of intGap20's sixteen numbers gets a sixteenth of its share as well.
                ' Example: 170 out of 500 gives 170 / 500 / 16 = 0.02125, and the three groups'
                ' shares together come to 1.
                probabilityArray(4, 3) = intGap20 / intRowNumber / 16
                probabilityArray(4, 4) = intGap20 / intRowNumber / 16
                probabilityArray(4, 9) = intGap20 / intRowNumber / 16
                probabilityArray(4, 10) = intGap20 / intRowNumber / 16
                probabilityArray(4, 14) = intGap20 / intRowNumber / 16
                probabilityArray(4, 15) = intGap20 / intRowNumber / 16
                probabilityArray(4, 20) = intGap20 / intRowNumber / 16
                probabilityArray(4, 25) = intGap20 / intRowNumber / 16
                probabilityArray(4, 26) = intGap20 / intRowNumber / 16
                probabilityArray(4, 31) = intGap20 / intRowNumber / 16
                probabilityArray(4, 36) = intGap20 / intRowNumber / 16
                probabilityArray(4, 37) = intGap20 / intRowNumber / 16
                probabilityArray(4, 41) = intGap20 / intRowNumber / 16
                probabilityArray(4, 42) = intGap20 / intRowNumber / 16
                probabilityArray(4, 47) = intGap20 / intRowNumber / 16
                probabilityArray(4, 48) = intGap20 / intRowNumber / 16

                ' specialNumber1and2, specialNumber5and6 and specialNumber3and4 cover the same
                ' numbers as intGap40, intGap30 and intGap20.
                intRowNumber = specialNumber1and2 + specialNumber5and6 + specialNumber3and4
                ' The special total sums the same three groups, so it equals
                ' resultSpecialOddNumber + resultSpecialEvenNumber.
                probabilitySpecialArray(4, 0) = 1
                probabilitySpecialArray(4, 1) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 2) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 7) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 8) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 12) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 13) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 18) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 19) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 23) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 24) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 29) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 30) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 34) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 35) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 40) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 45) = specialNumber1and2 / intRowNumber / 17
                probabilitySpecialArray(4, 46) = specialNumber1and2 / intRowNumber / 17

                ' specialNumber5and6 covers the members of intGap30, so it is paired with the
                ' sixteen numbers listed there and divided by 16.
                probabilitySpecialArray(4, 5) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 6) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 11) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 16) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 17) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 21) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 22) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 27) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 28) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 32) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 33) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 38) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 39) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 43) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 44) = specialNumber5and6 / intRowNumber / 16
                probabilitySpecialArray(4, 49) = specialNumber5and6 / intRowNumber / 16

                ' specialNumber3and4 covers the members of intGap20 and is likewise divided by 16.
                probabilitySpecialArray(4, 3) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 4) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 9) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 10) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 14) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 15) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 20) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 25) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 26) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 31) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 36) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 37) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 41) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 42) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 47) = specialNumber3and4 / intRowNumber / 16
                probabilitySpecialArray(4, 48) = specialNumber3and4 / intRowNumber / 16
            Else
                For inti = 0 To 49
                    probabilityArray(4, inti) = 0
                    probabilitySpecialArray(4, inti) = 0
                Next inti
            End If

            If chkAnalysis5.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The range 1 to 49 holds 25 odd and 24 even numbers, hence the divisors 25 and
                ' 24. Example: an odd share of 0.52 gives each odd number 0.52 / 25 = 0.0208.
                intRowNumber = intGap0 + intGap10
                ' Every odd number gets one equal value and every even number another, so all
                ' numbers of the same parity tie in this row.
                probabilityArray(5, 0) = 1
                For inti = 1 To 49
                    ' Mod 2 of a number from 1 to 49 is 0 or 1, so one of the two branches runs
                    ' for every number.
                    If (inti Mod 2) = 1 Then
                        probabilityArray(5, inti) = intGap0 / intRowNumber / 25
                    ElseIf (inti Mod 2) = 0 Then
                        probabilityArray(5, inti) = intGap10 / intRowNumber / 24
                    End If
                Next inti

                ' The special total here is the same sum that method 6 used for its special row.
                intRowNumber = resultSpecialOddNumber + resultSpecialEvenNumber
                probabilitySpecialArray(5, 0) = 1
                For inti = 1 To 49
                    If (inti Mod 2) = 1 Then
                        ' Example: 510 odd special numbers out of 1,000 gives 0.51 / 25 = 0.0204
                        ' for each odd number. The other 490 give 0.49 / 24, about 0.0204, for
                        ' each even number.
                        probabilitySpecialArray(5, inti) = resultSpecialOddNumber / intRowNumber / 25
                    ElseIf (inti Mod 2) = 0 Then
                        probabilitySpecialArray(5, inti) = resultSpecialEvenNumber / intRowNumber / 24
                    End If
                Next inti
            Else
                For inti = 0 To 49
                    probabilityArray(5, inti) = 0
                    probabilitySpecialArray(5, inti) = 0
                Next inti
            End If

            ' countSeparate is called only when method 3 or 8 is on, and only those two methods
            ' read resultGapArray, resultSpecialGapArray, lastDraw and lastSpecialDraw. When the
            ' call is skipped, including when neither mode option is checked, those arrays stay at
            ' zero.
            If chkAnalysis3.CheckState = System.Windows.Forms.CheckState.Checked Or chkAnalysis8.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' The mode option picks "ALL" or "49" as countSeparate's last argument. The
                ' draws-since-last-seen counts are passed in as its sep and sepSpecial inputs.
                If opt36_49.Checked = True Then
                    ' The four output arrays are ByRef parameters of countSeparate, so it may fill
                    ' them in place or replace them with new arrays. The two count arrays are
                    ' passed ByVal.
                    countSeparate(frequencyCount, resultGapArray, specialNumberFrequencyCount, resultSpecialGapArray, lastDraw, lastSpecialDraw, "ALL")
                ElseIf opt49Only.Checked = True Then
                    countSeparate(frequencyCount, resultGapArray, specialNumberFrequencyCount, resultSpecialGapArray, lastDraw, lastSpecialDraw, "49")
                End If
            End If

            ' Method 3 divides each number's total from countSeparate by how often that number was
            ' counted.
            If chkAnalysis3.CheckState = System.Windows.Forms.CheckState.Checked Then
                probabilityArray(3, 0) = 1
                For inti = 1 To 49
                    ' Divides by each number's total count. A number never counted gives Infinity
                    ' or NaN, which the normalisation then spreads across the whole row.
                    probabilityArray(3, inti) = resultGapArray(inti) / counter(inti)
                Next inti
                ' This is the same two-pass normalisation as in method 2, reusing the scratch
                ' cell. The cell must be reset to 0 first, because method 2 left its own sum
                ' there.
                probabilityArray(0, 0) = 0
                For inti = 1 To 49
                    probabilityArray(0, 0) = probabilityArray(0, 0) + probabilityArray(3, inti)
                Next inti
                For inti = 1 To 49
                    probabilityArray(3, inti) = (probabilityArray(3, inti) / probabilityArray(0, 0))
                Next inti

                ' The special row divides resultSpecialGapArray by counterSpecial and is
                ' normalised the same way in its own scratch cell.
                probabilitySpecialArray(3, 0) = 1
                For inti = 1 To 49
                    probabilitySpecialArray(3, inti) = resultSpecialGapArray(inti) / counterSpecial(inti)
                Next inti
                probabilitySpecialArray(0, 0) = 0
                For inti = 1 To 49
                    probabilitySpecialArray(0, 0) = probabilitySpecialArray(0, 0) + probabilitySpecialArray(3, inti)
                Next inti
                For inti = 1 To 49
                    probabilitySpecialArray(3, inti) = (probabilitySpecialArray(3, inti) / probabilitySpecialArray(0, 0))
                Next inti
            Else
                For inti = 0 To 49
                    probabilityArray(3, inti) = 0
                    probabilitySpecialArray(3, inti) = 0
                Next inti
            End If

            ' Method 8 takes each number's weight from the lastDraw table that countSeparate
            ' filled.
            If chkAnalysis8.CheckState = System.Windows.Forms.CheckState.Checked Then
                probabilityArray(8, 0) = 1
                ' Example: if frequencyCount(12) is 5, number 12 takes lastDraw(5). Numbers with
                ' equal counts therefore get equal raw weights.
                For inti = 1 To 49
                    ' Each number's weight is the lastDraw entry at the index given by its
                    ' draws-since-last-seen count. That count must lie within 0 to 301 (0 to 1001
                    ' for lastSpecialDraw), or IndexOutOfRangeException is thrown.
                    probabilityArray(8, inti) = lastDraw(frequencyCount(inti))
                Next inti
                ' lastDraw holds Short values, so the raw weights are whole numbers until this
                ' division turns them into shares of their sum.
                probabilityArray(0, 0) = 0
                For inti = 1 To 49
                    probabilityArray(0, 0) = probabilityArray(0, 0) + probabilityArray(8, inti)
                Next inti
                For inti = 1 To 49
                    probabilityArray(8, inti) = (probabilityArray(8, inti) / probabilityArray(0, 0))
                Next inti

                probabilitySpecialArray(8, 0) = 1
                For inti = 1 To 49
                    ' specialNumberFrequencyCount is never smaller than frequencyCount for the
                    ' same number, because frequencyCount is also reset whenever that number is
                    ' the special one.
                    probabilitySpecialArray(8, inti) = lastSpecialDraw(specialNumberFrequencyCount(inti))
                Next inti
                probabilitySpecialArray(0, 0) = 0
                For inti = 1 To 49
                    probabilitySpecialArray(0, 0) = probabilitySpecialArray(0, 0) + probabilitySpecialArray(8, inti)
                Next inti
                For inti = 1 To 49
                    probabilitySpecialArray(8, inti) = (probabilitySpecialArray(8, inti) / probabilitySpecialArray(0, 0))
                Next inti
            Else
                For inti = 0 To 49
                    probabilityArray(8, inti) = 0
                    probabilitySpecialArray(8, inti) = 0
                Next inti
            End If

            ' Method 7 looks at each pair of consecutive draws. It counts which numbers followed a
            ' draw that shared numbers with lastDrawArray row 1.
            If chkAnalysis7.CheckState = System.Windows.Forms.CheckState.Checked Then
                probabilityArray(7, 0) = 1
                probabilitySpecialArray(7, 0) = 1
                ' This loop starts from 2002 whichever mode is checked, so opt36_49 does not widen
                ' the span method 7 reads.
                lastYear = 2002

                ' Each loadpass here replaces what the earlier counting loops left in
                ' ResultPassArray and numberDraw.
                Do While lastYear <= 2009

                    ' Each draw is paired with the one after it: result row 0 holds the current
                    ' draw and row 1 the next. Only draws from row 53 of 2002 onward take part, in
                    ' either mode.
                    loadpass(lastYear, ResultPassArray, numberDraw, "SORT")
                    If lastYear = 2002 Then
                        intStartRow = 53
                    Else
                        intStartRow = 1
                    End If
                    ' An empty year contributes no pairs. The last draw of the year before it
                    ' stays unpaired when that reload returns no rows.
                    If numberDraw > 0 Then
                        ' If 2002 holds fewer than 53 rows, this range is empty and that year
                        ' forms no pairs.
                        For intRowCount = intStartRow To numberDraw
                            ' Every row before the last one is paired with the row below it in the
                            ' same year.
                            If intRowCount < numberDraw Then
                                For intColumn = 1 To 7
                                    ' Both rows of result are overwritten for each pair, so result
                                    ' only ever holds the current pair.
                                    result(0, intColumn) = ResultPassArray(intRowCount, intColumn)
                                    result(1, intColumn) = ResultPassArray(intRowCount + 1, intColumn)

                                Next intColumn
                            Else
                                For intColumn = 1 To 7
                                    result(0, intColumn) = ResultPassArray(intRowCount, intColumn)
                                Next intColumn
                                ' At the last row of a year, the following draw is the first row
                                ' of the next year, so that year is loaded here. The load
                                ' overwrites ResultPassArray and numberDraw. The For bound was
                                ' fixed on entry and this branch runs only on the last row, so the
                                ' loop still ends after it; the outer loop then reloads the
                                ' following year in full. For the final year this asks for the
                                ' year after, and if that year returns no rows the pair is skipped
                                ' by the numberDraw check below.
                                loadpass(lastYear + 1, ResultPassArray, numberDraw, "SORT")
                                ' If the next year has rows, its first draw becomes the partner.
                                ' Otherwise result row 1 keeps the previous pair's values, but the
                                ' check below skips this pair.
                                If numberDraw > 0 Then
                                    For intColumn = 1 To 7
                                        result(1, intColumn) = ResultPassArray(1, intColumn)
                                    Next intColumn
                                End If
                            End If
                            ' For an in-year pair, numberDraw is the current year's count, which
                            ' is positive here. After the reload it is the next year's count.
                            If numberDraw > 0 Then
                                For intLastDraw = 1 To 7
                                    ' Adds once for every number of lastDrawArray row 1 that
                                    ' appears in the current draw, and each such match adds one to
                                    ' all seven numbers of the following draw. Example: a draw
                                    ' sharing 3 numbers with that row adds 3 to each number of the
                                    ' next draw. Column 7 is included on both sides, so the
                                    ' special number takes part in the matching and in the credit.
                                    If result(0, 1) = lastDrawArray(1, intLastDraw) Or
                                    result(0, 2) = lastDrawArray(1, intLastDraw) Or
                                    result(0, 3) = lastDrawArray(1, intLastDraw) Or
                                    result(0, 4) = lastDrawArray(1, intLastDraw) Or
                                    result(0, 5) = lastDrawArray(1, intLastDraw) Or
                                    result(0, 6) = lastDrawArray(1, intLastDraw) Or
                                    result(0, 7) = lastDrawArray(1, intLastDraw) Then
                                        For intColumn = 1 To 7
                                            ' Each number of the next draw, its special number
                                            ' included, is used directly as a column index, so it
                                            ' must lie in 0 to 50.
                                            probabilityArray(7, result(1, intColumn)) += 1
                                        Next intColumn
                                    End If
                                Next intLastDraw
                                ' The special table gains only when the current draw's special
                                ' number equals column 7 of lastDrawArray row 1, and only the next
                                ' draw's special number is credited.
                                If result(0, 7) = lastDrawArray(1, 7) Then
                                    ' Example: if the current draw's special number matches and
                                    ' the next draw's special number is 17,
                                    ' probabilitySpecialArray(7, 17) rises by 1.
                                    probabilitySpecialArray(7, result(1, 7)) += 1
                                End If
                            End If
                        Next intRowCount
                    End If
                    lastYear += 1

                Loop


                ' Method 7's raw tallies become shares of their sum. If no pair ever matched, the
                ' sum is 0 and the division yields NaN for every number.
                probabilityArray(0, 0) = 0
                For inti = 1 To 49
                    probabilityArray(0, 0) = probabilityArray(0, 0) + probabilityArray(7, inti)
                Next inti
                For inti = 1 To 49
                    probabilityArray(7, inti) = (probabilityArray(7, inti) / probabilityArray(0, 0))
                Next inti

                ' The special row is normalised on its own total, independently of the main row.
                probabilitySpecialArray(0, 0) = 0
                For inti = 1 To 49
                    probabilitySpecialArray(0, 0) = probabilitySpecialArray(0, 0) + probabilitySpecialArray(7, inti)
                Next inti
                For inti = 1 To 49
                    probabilitySpecialArray(7, inti) = (probabilitySpecialArray(7, inti) / probabilitySpecialArray(0, 0))
                Next inti
            Else
                For inti = 0 To 49
                    probabilityArray(7, inti) = 0
                    probabilitySpecialArray(7, inti) = 0
                Next inti
            End If

            If chkAnalysis9.CheckState = System.Windows.Forms.CheckState.Checked Then
                probabilityArray(9, 0) = 1
                probabilitySpecialArray(9, 0) = 1

                probabilityArray(0, 0) = 0
                For inti = 1 To 49
                    probabilityArray(0, 0) = probabilityArray(0, 0) + probabilityArray(9, inti)
                Next inti
                For inti = 1 To 49
                    probabilityArray(9, inti) = (probabilityArray(9, inti) / probabilityArray(0, 0))
                Next inti

                probabilitySpecialArray(0, 0) = 0
                For inti = 1 To 49
                    probabilitySpecialArray(0, 0) = probabilitySpecialArray(0, 0) + probabilitySpecialArray(9, inti)
                Next inti
                For inti = 1 To 49
                    probabilitySpecialArray(9, inti) = (probabilitySpecialArray(9, inti) / probabilitySpecialArray(0, 0))
                Next inti
            Else
                For inti = 0 To 49
                    probabilityArray(9, inti) = 0
                    probabilitySpecialArray(9, inti) = 0
                Next inti
            End If

            ' Unqualified probabilityArray and probabilitySpecialArray are the local per-method
            ' tables, with one row per method from 1 to 9 and one column per number. Me. reaches
            ' the form-level tables, which are laid out the other way round: (number, 0) holds the
            ' number itself and (number, 1) its combined score. Clearing them here is required
            ' because the scores below are built by addition, so a second run would otherwise add
            ' onto the previous totals.
            Array.Clear(Me.probabilityArray, 0, Me.probabilityArray.Length)
            ' Length counts every element of a two-dimensional array, so each Clear starting at
            ' index 0 zeroes the whole table.
            Array.Clear(Me.probabilitySpecialArray, 0, Me.probabilitySpecialArray.Length)
            ' Column 0 receives the number itself so that it travels with its score through the
            ' sort. Row 0 keeps 0 there.
            For inti = 1 To 49
                Me.probabilityArray(inti, 0) = inti
                Me.probabilitySpecialArray(inti, 0) = inti
            Next inti

            ' intColumn starts at 0 so that row 0 also collects the method flags. For columns 1 to
            ' 49 the loop adds that number's nine method weights.
            For intColumn = 0 To 49
                For intRowCount = 1 To 9
                    ' Column 0 of each method row is 1 when that method is on and 0 when it is
                    ' off. Summing column 0 therefore leaves the count of enabled methods in
                    ' Me.probabilityArray(0, 1). Only rows 1 to 9 are added, so the scratch totals
                    ' kept in row 0 of the local tables never reach the result.
                    Me.probabilityArray(intColumn, 1) = Me.probabilityArray(intColumn, 1) + probabilityArray(intRowCount, intColumn)
                    ' The special divisor ends up equal to the main one, because each method sets
                    ' the flags of its main and special rows together.
                    Me.probabilitySpecialArray(intColumn, 1) = Me.probabilitySpecialArray(intColumn, 1) + probabilitySpecialArray(intRowCount, intColumn)
                Next intRowCount
            Next intColumn
            For inti = 1 To 49
                ' Divides each summed score by the number of enabled methods, which gives the
                ' plain average. Example: with three methods on and number 7 scoring 0.02, 0.03
                ' and 0.01, its score is 0.06 / 3 = 0.02. Method 1 is always on inside this block,
                ' so the divisor is at least 1. This step must run before the sort, because the
                ' sort reuses row 0 as swap space and overwrites the count.
                Me.probabilityArray(inti, 1) = Me.probabilityArray(inti, 1) / Me.probabilityArray(0, 1)
                Me.probabilitySpecialArray(inti, 1) = Me.probabilitySpecialArray(inti, 1) / Me.probabilitySpecialArray(0, 1)
            Next inti
            ' The zeroing comes after the averages, so these seven numbers score 0 and sort to the
            ' end unless other scores are also 0 or below.
            If chkAnalysis0.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' lastDrawArray holds Byte values, used directly as row indexes into the
                ' form-level tables. Load sized those tables with rows 0 to 50.
                For inti = 1 To 7
                    Me.probabilityArray(lastDrawArray(1, inti), 1) = 0
                    Me.probabilitySpecialArray(lastDrawArray(1, inti), 1) = 0
                Next inti
            End If
            ' Exchange sort with the highest score first. The number in column 0 is swapped
            ' together with its score, so after sorting row 1 holds the best-ranked number. Equal
            ' scores are never swapped, because the test is a strict less-than.
            For inti = 1 To 48
                ' After each outer pass, row inti holds the largest remaining score. Example:
                ' scores 0.01, 0.03 and 0.02 in rows 1 to 3 become 0.03, 0.01, 0.02 after the
                ' first pass and 0.03, 0.02, 0.01 after the second.
                For intColumn = inti + 1 To 49
                    ' A NaN score makes the less-than test false in either direction, so a row
                    ' holding NaN is never swapped.
                    If Me.probabilityArray(inti, 1) < Me.probabilityArray(intColumn, 1) Then
                        ' Row 0 is the swap temporary. Its earlier content, the method count, is
                        ' no longer needed once the averages have been taken.
                        Me.probabilityArray(0, 1) = Me.probabilityArray(intColumn, 1)
                        Me.probabilityArray(intColumn, 1) = Me.probabilityArray(inti, 1)
                        Me.probabilityArray(inti, 1) = Me.probabilityArray(0, 1)

                        ' The number in column 0 moves by the same three-step swap through row 0,
                        ' which keeps each number beside its score.
                        Me.probabilityArray(0, 0) = Me.probabilityArray(intColumn, 0)
                        Me.probabilityArray(intColumn, 0) = Me.probabilityArray(inti, 0)
                        Me.probabilityArray(inti, 0) = Me.probabilityArray(0, 0)
                    End If
                Next intColumn
            Next inti
            ' The special ranking is sorted separately, so the two rankings can order the numbers
            ' differently.
            For inti = 1 To 48
                For intColumn = inti + 1 To 49
                    If Me.probabilitySpecialArray(inti, 1) < Me.probabilitySpecialArray(intColumn, 1) Then
                        Me.probabilitySpecialArray(0, 1) = Me.probabilitySpecialArray(intColumn, 1)
                        Me.probabilitySpecialArray(intColumn, 1) = Me.probabilitySpecialArray(inti, 1)
                        Me.probabilitySpecialArray(inti, 1) = Me.probabilitySpecialArray(0, 1)

                        Me.probabilitySpecialArray(0, 0) = Me.probabilitySpecialArray(intColumn, 0)
                        Me.probabilitySpecialArray(intColumn, 0) = Me.probabilitySpecialArray(inti, 0)
                        Me.probabilitySpecialArray(inti, 0) = Me.probabilitySpecialArray(0, 0)
                    End If
                Next intColumn
            Next inti
            ' Both result views are drawn only after both sorts have finished.
            printAnalysisResult()
            printAnalysisSpecialResult()
        End If

    End Sub


#End Region


End Class
