Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies the counts in separate onto the grid of labels, one block per row from 1 to 49. Each
    ''' label is named after the two indexes it shows, so lblR_C holds separate(R, C). Row 0 of
    ''' separate is never read here. Values are read only when this method runs, so later changes to
    ''' separate appear only after it is called again.
    ''' </summary>
    Private Sub showText()
        ' The loop index only runs from 14 to 100, so Int16 is wide enough for it.
        Dim i As Int16
        ' The combined count for columns 14 to 100 is held in an Int16, so it can hold at most
        ' 32767. With Visual Basic's default overflow checking, a larger sum raises an
        ' OverflowException partway through the rows. Rows already written keep their new text,
        ' and later rows keep their old text.
        Dim total As Int16
        ' Columns 0 to 13 each get their own label, so the first fourteen values of a row are
        ' shown exactly as stored.
        labelText(lbl1_0, separate(1, 0))
        ' Within a row the labels are written left to right, starting at column 0. If any read or
        ' write in this block fails, the labels to its left already show new values and those to
        ' its right still show text from an earlier call.
        labelText(lbl1_1, separate(1, 1))
        labelText(lbl1_2, separate(1, 2))
        labelText(lbl1_3, separate(1, 3))
        labelText(lbl1_4, separate(1, 4))
        labelText(lbl1_5, separate(1, 5))
        labelText(lbl1_6, separate(1, 6))
        labelText(lbl1_7, separate(1, 7))
        labelText(lbl1_8, separate(1, 8))
        labelText(lbl1_9, separate(1, 9))
        labelText(lbl1_10, separate(1, 10))
        labelText(lbl1_11, separate(1, 11))
        labelText(lbl1_12, separate(1, 12))
        ' Index 13 is the last value that gets a label of its own, and index 14 is the first one
        ' folded into the sum. A count stored at index 13 therefore appears only in lbl1_13 and
        ' never in lbl1_14.
        labelText(lbl1_13, separate(1, 13))
        ' The total must be reset before each row's loop, or the next row's last label would also
        ' include this row's sum.
        total = 0
        ' Values 14 to 100 are all counted together: 87 entries summed into one label. Entries
        ' past index 100 are not shown anywhere on the form.
        For i = 14 To 100
            ' For example, suppose row 1 holds 3 at index 14, 2 at index 50 and 1 at index 100,
            ' and zero at the other indexes from 14 to 100. Then lbl1_14 shows 6.
            total = total + separate(1, i)
        Next
        ' Label 14 shows the whole range from 14 to 100, not the single value 14, even though its
        ' name matches the pattern of the other columns.
        labelText(lbl1_14, total)

        ' From here on, each block repeats the same pattern for the next row. The row number in
        ' every label name must match the first index passed to separate, or counts will appear in
        ' the wrong row.
        labelText(lbl2_0, separate(2, 0))
        ' Row 2 reads the same columns as row 1. For example, a stored 7 at separate(2, 1) shows
        ' as 7 in lbl2_1 and adds nothing to lbl2_14, because this row's summing loop starts at
        ' index 14.
        labelText(lbl2_1, separate(2, 1))
        labelText(lbl2_2, separate(2, 2))
        labelText(lbl2_3, separate(2, 3))
        labelText(lbl2_4, separate(2, 4))
        labelText(lbl2_5, separate(2, 5))
        labelText(lbl2_6, separate(2, 6))
        labelText(lbl2_7, separate(2, 7))
        labelText(lbl2_8, separate(2, 8))
        labelText(lbl2_9, separate(2, 9))
        labelText(lbl2_10, separate(2, 10))
        labelText(lbl2_11, separate(2, 11))
        labelText(lbl2_12, separate(2, 12))
        ' lbl2_13 ends the run of fourteen single-value labels for row 2. The loop below starts at
        ' separate(2, 14), so no index from 0 to 100 in this row is shown twice or skipped.
        labelText(lbl2_13, separate(2, 13))
        ' Reset per row, as for row 1.
        total = 0
        ' For ... To bounds are inclusive, so both separate(2, 14) and separate(2, 100) enter the
        ' sum. After the last pass i holds 101, which still fits in Int16, and the next row's loop
        ' sets it back to 14.
        For i = 14 To 100
            ' Suppose row 2 holds 10 at index 14, 20 at index 15 and zero everywhere from 16 to
            ' 100. Then total goes 10, then 30, and stays at 30, so lbl2_14 shows 30.
            total = total + separate(2, i)
        Next
        ' Combined count for values 14 to 100 of row 2.
        labelText(lbl2_14, total)

        ' In row 3, as in every row, the fourteen single-value labels are written before the loop
        ' runs. If the sum below overflows, lbl3_0 to lbl3_13 already show the new counts, while
        ' lbl3_14 still holds whatever text an earlier call left there.
        labelText(lbl3_0, separate(3, 0))
        labelText(lbl3_1, separate(3, 1))
        labelText(lbl3_2, separate(3, 2))
        labelText(lbl3_3, separate(3, 3))
        labelText(lbl3_4, separate(3, 4))
        labelText(lbl3_5, separate(3, 5))
        labelText(lbl3_6, separate(3, 6))
        labelText(lbl3_7, separate(3, 7))
        labelText(lbl3_8, separate(3, 8))
        labelText(lbl3_9, separate(3, 9))
        labelText(lbl3_10, separate(3, 10))
        labelText(lbl3_11, separate(3, 11))
        labelText(lbl3_12, separate(3, 12))
        labelText(lbl3_13, separate(3, 13))
        ' Without this reset, row 3 would start from row 2's sum. If row 2 summed to 30 and row
        ' 3's entries from 14 to 100 summed to 5, lbl3_14 would show 35 instead of 5.
        total = 0
        ' Here is the Int16 limit in numbers. Eighty-seven entries of 376 each sum to 32712, which
        ' fits. Eighty-seven entries of 377 each would reach 32799, which passes 32767 and ends
        ' the method during this loop.
        For i = 14 To 100
            total = total + separate(3, i)
        Next
        ' lbl3_14 is written only after all 87 additions for row 3 have finished, so it never
        ' shows a partial sum.
        labelText(lbl3_14, total)

        ' Every row block makes 15 calls to labelText: fourteen with a stored value and one with
        ' the sum. A full run over rows 1 to 49 therefore makes 735 calls.
        labelText(lbl4_0, separate(4, 0))
        labelText(lbl4_1, separate(4, 1))
        labelText(lbl4_2, separate(4, 2))
        labelText(lbl4_3, separate(4, 3))
        labelText(lbl4_4, separate(4, 4))
        labelText(lbl4_5, separate(4, 5))
        labelText(lbl4_6, separate(4, 6))
        labelText(lbl4_7, separate(4, 7))
        labelText(lbl4_8, separate(4, 8))
        labelText(lbl4_9, separate(4, 9))
        labelText(lbl4_10, separate(4, 10))
        labelText(lbl4_11, separate(4, 11))
        labelText(lbl4_12, separate(4, 12))
        ' The second index passed to separate must match the number after the underscore in the
        ' label name. If a block is copied and only the label names are changed, a column's count
        ' would appear under the wrong column.
        labelText(lbl4_13, separate(4, 13))
        ' total is declared once for the whole method, not once per row, so each block must set it
        ' back to zero itself.
        total = 0
        ' Suppose row 4 holds 1 at every index from 14 to 100. The loop makes 87 passes, each
        ' adding 1, so lbl4_14 shows 87, the number of indexes the loop covers.
        For i = 14 To 100
            total = total + separate(4, i)
        Next
        ' This is the last label written for row 4; the next statement starts row 5 at column 0.
        labelText(lbl4_14, total)

        ' Column 0 is read and shown like every other column, unlike row 0. So separate(5, 0)
        ' appears in lbl5_0, but nothing from separate(0, 5) reaches any label.
        labelText(lbl5_0, separate(5, 0))
        labelText(lbl5_1, separate(5, 1))
        labelText(lbl5_2, separate(5, 2))
        labelText(lbl5_3, separate(5, 3))
        labelText(lbl5_4, separate(5, 4))
        labelText(lbl5_5, separate(5, 5))
        labelText(lbl5_6, separate(5, 6))
        labelText(lbl5_7, separate(5, 7))
        labelText(lbl5_8, separate(5, 8))
        labelText(lbl5_9, separate(5, 9))
        labelText(lbl5_10, separate(5, 10))
        labelText(lbl5_11, separate(5, 11))
        labelText(lbl5_12, separate(5, 12))
        ' lbl5_13 gets separate(5, 13) directly. If the loop started at 13 instead of 14, that
        ' value would be counted both here and inside lbl5_14.
        labelText(lbl5_13, separate(5, 13))
        ' Reset per row, as for row 1.
        total = 0
        ' Row 5's total starts at zero whatever row 4 produced, so lbl5_14 depends only on row 5's
        ' own entries.
        For i = 14 To 100
            ' Suppose row 5 holds 100 at index 20, 250 at index 60 and 5 at index 99, with zero at
            ' the other indexes from 14 to 100. The running total reaches 100, then 350, then 355,
            ' so lbl5_14 shows 355.
            total = total + separate(5, i)
        Next
        labelText(lbl5_14, total)

        ' From row 6 on, each block keeps the row 5 pattern with only the first index and the
        ' label prefix changed. The second index and the label suffix run from 0 to 13 in step.
        labelText(lbl6_0, separate(6, 0))
        labelText(lbl6_1, separate(6, 1))
        labelText(lbl6_2, separate(6, 2))
        labelText(lbl6_3, separate(6, 3))
        labelText(lbl6_4, separate(6, 4))
        labelText(lbl6_5, separate(6, 5))
        labelText(lbl6_6, separate(6, 6))
        labelText(lbl6_7, separate(6, 7))
        labelText(lbl6_8, separate(6, 8))
        labelText(lbl6_9, separate(6, 9))
        labelText(lbl6_10, separate(6, 10))
        labelText(lbl6_11, separate(6, 11))
        labelText(lbl6_12, separate(6, 12))
        labelText(lbl6_13, separate(6, 13))
        ' The reset must come after column 13 and before the loop. If it were moved below the
        ' loop, the sum would be zeroed only after it was shown, and the next row would start from
        ' this row's total.
        total = 0
        For i = 14 To 100
            ' The additions run from index 14 upward, so an overflow in row 6 happens at the first
            ' index where the running total passes 32767. Entries past that index are not read on
            ' that call.
            total = total + separate(6, i)
        Next
        labelText(lbl6_14, total)

        ' lbl7_0 through lbl7_13 map one-to-one onto separate(7, 0) through separate(7, 13). For
        ' example, a 4 stored at separate(7, 3) appears only in lbl7_3.
        labelText(lbl7_0, separate(7, 0))
        labelText(lbl7_1, separate(7, 1))
        labelText(lbl7_2, separate(7, 2))
        labelText(lbl7_3, separate(7, 3))
        labelText(lbl7_4, separate(7, 4))
        labelText(lbl7_5, separate(7, 5))
        labelText(lbl7_6, separate(7, 6))
        labelText(lbl7_7, separate(7, 7))
        labelText(lbl7_8, separate(7, 8))
        labelText(lbl7_9, separate(7, 9))
        labelText(lbl7_10, separate(7, 10))
        labelText(lbl7_11, separate(7, 11))
        labelText(lbl7_12, separate(7, 12))
        labelText(lbl7_13, separate(7, 13))
        total = 0
        For i = 14 To 100
            ' Here is a row 7 case right at the limit. An entry of 30000 at index 14 and 2767 at
            ' index 15 sum to exactly 32767, the largest value total can hold. Any further
            ' positive entry from 16 to 100 raises the overflow.
            total = total + separate(7, i)
        Next
        labelText(lbl7_14, total)

        ' One row's sum affects no label in another row, except that an overflow stops the method
        ' before later rows are written.
        labelText(lbl8_0, separate(8, 0))
        labelText(lbl8_1, separate(8, 1))
        labelText(lbl8_2, separate(8, 2))
        labelText(lbl8_3, separate(8, 3))
        labelText(lbl8_4, separate(8, 4))
        labelText(lbl8_5, separate(8, 5))
        labelText(lbl8_6, separate(8, 6))
        labelText(lbl8_7, separate(8, 7))
        labelText(lbl8_8, separate(8, 8))
        labelText(lbl8_9, separate(8, 9))
        labelText(lbl8_10, separate(8, 10))
        labelText(lbl8_11, separate(8, 11))
        labelText(lbl8_12, separate(8, 12))
        labelText(lbl8_13, separate(8, 13))
        total = 0
        For i = 14 To 100
            ' lbl8_14 shows 0 when every entry of row 8 from 14 to 100 is zero, because total
            ' starts at 0 and each pass adds 0.
            total = total + separate(8, i)
        Next
        labelText(lbl8_14, total)

        ' The first index of separate matches the number before the underscore in the label name,
        ' and the second matches the number after it for columns 0 to 13. For example, separate(9,
        ' 2) goes to lbl9_2.
        labelText(lbl9_0, separate(9, 0))
        labelText(lbl9_1, separate(9, 1))
        labelText(lbl9_2, separate(9, 2))
        labelText(lbl9_3, separate(9, 3))
        labelText(lbl9_4, separate(9, 4))
        labelText(lbl9_5, separate(9, 5))
        labelText(lbl9_6, separate(9, 6))
        labelText(lbl9_7, separate(9, 7))
        labelText(lbl9_8, separate(9, 8))
        labelText(lbl9_9, separate(9, 9))
        labelText(lbl9_10, separate(9, 10))
        labelText(lbl9_11, separate(9, 11))
        labelText(lbl9_12, separate(9, 12))
        labelText(lbl9_13, separate(9, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(9, i)
        Next
        ' lbl9_14 is a plain sum of 87 entries with no scaling. For example, two entries of 50
        ' make it show 100, not 50.
        labelText(lbl9_14, total)

        ' Row 10's block differs from row 9's only in the row number. It reads the same 101
        ' positions of its row: 14 shown singly and 87 summed.
        labelText(lbl10_0, separate(10, 0))
        labelText(lbl10_1, separate(10, 1))
        labelText(lbl10_2, separate(10, 2))
        labelText(lbl10_3, separate(10, 3))
        labelText(lbl10_4, separate(10, 4))
        labelText(lbl10_5, separate(10, 5))
        labelText(lbl10_6, separate(10, 6))
        labelText(lbl10_7, separate(10, 7))
        labelText(lbl10_8, separate(10, 8))
        labelText(lbl10_9, separate(10, 9))
        labelText(lbl10_10, separate(10, 10))
        labelText(lbl10_11, separate(10, 11))
        labelText(lbl10_12, separate(10, 12))
        labelText(lbl10_13, separate(10, 13))
        ' Reset per row. Each block's loop variable i is shared, but the loop restarts it at 14,
        ' so no value carries over between rows.
        total = 0
        ' The loop counter i is an Int16, and its bound of 100 is far below 32767, so the counter
        ' itself never overflows; only total can.
        For i = 14 To 100
            total = total + separate(10, i)
        Next
        labelText(lbl10_14, total)

        ' Across all 49 rows the loops perform 4263 additions on each call, 87 per row. This count
        ' does not depend on the values stored.
        labelText(lbl11_0, separate(11, 0))
        labelText(lbl11_1, separate(11, 1))
        labelText(lbl11_2, separate(11, 2))
        labelText(lbl11_3, separate(11, 3))
        labelText(lbl11_4, separate(11, 4))
        labelText(lbl11_5, separate(11, 5))
        labelText(lbl11_6, separate(11, 6))
        labelText(lbl11_7, separate(11, 7))
        labelText(lbl11_8, separate(11, 8))
        labelText(lbl11_9, separate(11, 9))
        labelText(lbl11_10, separate(11, 10))
        labelText(lbl11_11, separate(11, 11))
        labelText(lbl11_12, separate(11, 12))
        labelText(lbl11_13, separate(11, 13))
        total = 0
        For i = 14 To 100
            ' Suppose row 11 holds 1000 at each index from 14 upward. After indexes 14 to 45 the
            ' total is 32000, and adding index 46 would give 33000. That addition overflows, so
            ' lbl11_14 is not written on that call.
            total = total + separate(11, i)
        Next
        labelText(lbl11_14, total)

        ' The writes follow the same order on every call, starting with lbl1_0 and ending with
        ' lbl49_14.
        labelText(lbl12_0, separate(12, 0))
        labelText(lbl12_1, separate(12, 1))
        labelText(lbl12_2, separate(12, 2))
        labelText(lbl12_3, separate(12, 3))
        labelText(lbl12_4, separate(12, 4))
        labelText(lbl12_5, separate(12, 5))
        labelText(lbl12_6, separate(12, 6))
        labelText(lbl12_7, separate(12, 7))
        labelText(lbl12_8, separate(12, 8))
        labelText(lbl12_9, separate(12, 9))
        labelText(lbl12_10, separate(12, 10))
        labelText(lbl12_11, separate(12, 11))
        labelText(lbl12_12, separate(12, 12))
        labelText(lbl12_13, separate(12, 13))
        total = 0
        For i = 14 To 100
            ' A single nonzero entry, such as 9 at index 73, makes lbl12_14 show 9, the same as if
            ' that index had a label of its own.
            total = total + separate(12, i)
        Next
        labelText(lbl12_14, total)

        ' lbl13_13 shows separate(13, 13), the one cell in this row where the row index and column
        ' index are equal.
        labelText(lbl13_0, separate(13, 0))
        labelText(lbl13_1, separate(13, 1))
        labelText(lbl13_2, separate(13, 2))
        labelText(lbl13_3, separate(13, 3))
        labelText(lbl13_4, separate(13, 4))
        labelText(lbl13_5, separate(13, 5))
        labelText(lbl13_6, separate(13, 6))
        labelText(lbl13_7, separate(13, 7))
        labelText(lbl13_8, separate(13, 8))
        labelText(lbl13_9, separate(13, 9))
        labelText(lbl13_10, separate(13, 10))
        labelText(lbl13_11, separate(13, 11))
        labelText(lbl13_12, separate(13, 12))
        labelText(lbl13_13, separate(13, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(13, i)
        Next
        labelText(lbl13_14, total)

        ' Row 14 has both lbl14_13 and lbl14_14, but neither shows separate(14, 14) by itself.
        ' That entry enters only through the sum, as the first value the loop adds.
        labelText(lbl14_0, separate(14, 0))
        labelText(lbl14_1, separate(14, 1))
        labelText(lbl14_2, separate(14, 2))
        labelText(lbl14_3, separate(14, 3))
        labelText(lbl14_4, separate(14, 4))
        labelText(lbl14_5, separate(14, 5))
        labelText(lbl14_6, separate(14, 6))
        labelText(lbl14_7, separate(14, 7))
        labelText(lbl14_8, separate(14, 8))
        labelText(lbl14_9, separate(14, 9))
        labelText(lbl14_10, separate(14, 10))
        labelText(lbl14_11, separate(14, 11))
        labelText(lbl14_12, separate(14, 12))
        labelText(lbl14_13, separate(14, 13))
        total = 0
        For i = 14 To 100
            ' The Int16 range also ends at -32768, so if negative entries drive the running total
            ' below that, the addition overflows too.
            total = total + separate(14, i)
        Next
        labelText(lbl14_14, total)

        labelText(lbl15_0, separate(15, 0))
        labelText(lbl15_1, separate(15, 1))
        labelText(lbl15_2, separate(15, 2))
        labelText(lbl15_3, separate(15, 3))
        labelText(lbl15_4, separate(15, 4))
        labelText(lbl15_5, separate(15, 5))
        labelText(lbl15_6, separate(15, 6))
        labelText(lbl15_7, separate(15, 7))
        labelText(lbl15_8, separate(15, 8))
        labelText(lbl15_9, separate(15, 9))
        labelText(lbl15_10, separate(15, 10))
        labelText(lbl15_11, separate(15, 11))
        labelText(lbl15_12, separate(15, 12))
        labelText(lbl15_13, separate(15, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(15, i)
        Next
        labelText(lbl15_14, total)

        ' Each label in rows 1 to 49 is written exactly once per call. If a copied block kept an
        ' old label name, that label would show the later row's value and the intended label would
        ' keep stale text.
        labelText(lbl16_0, separate(16, 0))
        labelText(lbl16_1, separate(16, 1))
        labelText(lbl16_2, separate(16, 2))
        labelText(lbl16_3, separate(16, 3))
        labelText(lbl16_4, separate(16, 4))
        labelText(lbl16_5, separate(16, 5))
        labelText(lbl16_6, separate(16, 6))
        labelText(lbl16_7, separate(16, 7))
        labelText(lbl16_8, separate(16, 8))
        labelText(lbl16_9, separate(16, 9))
        labelText(lbl16_10, separate(16, 10))
        labelText(lbl16_11, separate(16, 11))
        labelText(lbl16_12, separate(16, 12))
        labelText(lbl16_13, separate(16, 13))
        total = 0
        For i = 14 To 100
            ' Suppose row 16 holds 12 entries of 2500 between indexes 14 and 100 and zero
            ' elsewhere. The total is 30000, which fits, so lbl16_14 shows 30000.
            total = total + separate(16, i)
        Next
        labelText(lbl16_14, total)

        labelText(lbl17_0, separate(17, 0))
        labelText(lbl17_1, separate(17, 1))
        labelText(lbl17_2, separate(17, 2))
        labelText(lbl17_3, separate(17, 3))
        labelText(lbl17_4, separate(17, 4))
        labelText(lbl17_5, separate(17, 5))
        labelText(lbl17_6, separate(17, 6))
        labelText(lbl17_7, separate(17, 7))
        labelText(lbl17_8, separate(17, 8))
        labelText(lbl17_9, separate(17, 9))
        labelText(lbl17_10, separate(17, 10))
        labelText(lbl17_11, separate(17, 11))
        labelText(lbl17_12, separate(17, 12))
        labelText(lbl17_13, separate(17, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(17, i)
        Next
        labelText(lbl17_14, total)

        labelText(lbl18_0, separate(18, 0))
        labelText(lbl18_1, separate(18, 1))
        labelText(lbl18_2, separate(18, 2))
        labelText(lbl18_3, separate(18, 3))
        labelText(lbl18_4, separate(18, 4))
        labelText(lbl18_5, separate(18, 5))
        labelText(lbl18_6, separate(18, 6))
        labelText(lbl18_7, separate(18, 7))
        labelText(lbl18_8, separate(18, 8))
        labelText(lbl18_9, separate(18, 9))
        labelText(lbl18_10, separate(18, 10))
        labelText(lbl18_11, separate(18, 11))
        labelText(lbl18_12, separate(18, 12))
        labelText(lbl18_13, separate(18, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(18, i)
        Next
        labelText(lbl18_14, total)

        labelText(lbl19_0, separate(19, 0))
        labelText(lbl19_1, separate(19, 1))
        labelText(lbl19_2, separate(19, 2))
        labelText(lbl19_3, separate(19, 3))
        labelText(lbl19_4, separate(19, 4))
        labelText(lbl19_5, separate(19, 5))
        labelText(lbl19_6, separate(19, 6))
        labelText(lbl19_7, separate(19, 7))
        labelText(lbl19_8, separate(19, 8))
        labelText(lbl19_9, separate(19, 9))
        labelText(lbl19_10, separate(19, 10))
        labelText(lbl19_11, separate(19, 11))
        labelText(lbl19_12, separate(19, 12))
        labelText(lbl19_13, separate(19, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(19, i)
        Next
        labelText(lbl19_14, total)

        ' Row 20 is handled exactly like row 1. Position in the list changes only how many rows
        ' are already updated when an earlier failure stops the method.
        labelText(lbl20_0, separate(20, 0))
        labelText(lbl20_1, separate(20, 1))
        labelText(lbl20_2, separate(20, 2))
        labelText(lbl20_3, separate(20, 3))
        labelText(lbl20_4, separate(20, 4))
        labelText(lbl20_5, separate(20, 5))
        labelText(lbl20_6, separate(20, 6))
        labelText(lbl20_7, separate(20, 7))
        labelText(lbl20_8, separate(20, 8))
        labelText(lbl20_9, separate(20, 9))
        labelText(lbl20_10, separate(20, 10))
        labelText(lbl20_11, separate(20, 11))
        labelText(lbl20_12, separate(20, 12))
        labelText(lbl20_13, separate(20, 13))
        total = 0
        For i = 14 To 100
            ' total is always read after the last pass of this loop, so the value passed for
            ' lbl20_14 covers indexes 14 to 100 of row 20 and nothing else.
            total = total + separate(20, i)
        Next
        labelText(lbl20_14, total)

        labelText(lbl21_0, separate(21, 0))
        labelText(lbl21_1, separate(21, 1))
        labelText(lbl21_2, separate(21, 2))
        labelText(lbl21_3, separate(21, 3))
        labelText(lbl21_4, separate(21, 4))
        labelText(lbl21_5, separate(21, 5))
        labelText(lbl21_6, separate(21, 6))
        labelText(lbl21_7, separate(21, 7))
        labelText(lbl21_8, separate(21, 8))
        labelText(lbl21_9, separate(21, 9))
        labelText(lbl21_10, separate(21, 10))
        labelText(lbl21_11, separate(21, 11))
        labelText(lbl21_12, separate(21, 12))
        labelText(lbl21_13, separate(21, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(21, i)
        Next
        labelText(lbl21_14, total)

        labelText(lbl22_0, separate(22, 0))
        labelText(lbl22_1, separate(22, 1))
        labelText(lbl22_2, separate(22, 2))
        labelText(lbl22_3, separate(22, 3))
        labelText(lbl22_4, separate(22, 4))
        labelText(lbl22_5, separate(22, 5))
        labelText(lbl22_6, separate(22, 6))
        labelText(lbl22_7, separate(22, 7))
        labelText(lbl22_8, separate(22, 8))
        labelText(lbl22_9, separate(22, 9))
        labelText(lbl22_10, separate(22, 10))
        labelText(lbl22_11, separate(22, 11))
        labelText(lbl22_12, separate(22, 12))
        labelText(lbl22_13, separate(22, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(22, i)
        Next
        labelText(lbl22_14, total)

        labelText(lbl23_0, separate(23, 0))
        labelText(lbl23_1, separate(23, 1))
        labelText(lbl23_2, separate(23, 2))
        labelText(lbl23_3, separate(23, 3))
        labelText(lbl23_4, separate(23, 4))
        labelText(lbl23_5, separate(23, 5))
        labelText(lbl23_6, separate(23, 6))
        labelText(lbl23_7, separate(23, 7))
        labelText(lbl23_8, separate(23, 8))
        labelText(lbl23_9, separate(23, 9))
        labelText(lbl23_10, separate(23, 10))
        labelText(lbl23_11, separate(23, 11))
        labelText(lbl23_12, separate(23, 12))
        labelText(lbl23_13, separate(23, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(23, i)
        Next
        labelText(lbl23_14, total)

        ' Before this block runs, rows 1 to 23 have been fully written. An overflow in any row
        ' from 24 down leaves those 23 rows updated.
        labelText(lbl24_0, separate(24, 0))
        labelText(lbl24_1, separate(24, 1))
        labelText(lbl24_2, separate(24, 2))
        labelText(lbl24_3, separate(24, 3))
        labelText(lbl24_4, separate(24, 4))
        labelText(lbl24_5, separate(24, 5))
        labelText(lbl24_6, separate(24, 6))
        labelText(lbl24_7, separate(24, 7))
        labelText(lbl24_8, separate(24, 8))
        labelText(lbl24_9, separate(24, 9))
        labelText(lbl24_10, separate(24, 10))
        labelText(lbl24_11, separate(24, 11))
        labelText(lbl24_12, separate(24, 12))
        labelText(lbl24_13, separate(24, 13))
        ' Rows keep the same layout all the way down. Adding or removing a column label means
        ' changing every block, including the range in each loop.
        total = 0
        For i = 14 To 100
            total = total + separate(24, i)
        Next
        labelText(lbl24_14, total)

        ' Row 25's block reads separate(25, 0) to separate(25, 100), the same span as every other
        ' row. No row reads a different range.
        labelText(lbl25_0, separate(25, 0))
        labelText(lbl25_1, separate(25, 1))
        labelText(lbl25_2, separate(25, 2))
        labelText(lbl25_3, separate(25, 3))
        labelText(lbl25_4, separate(25, 4))
        labelText(lbl25_5, separate(25, 5))
        labelText(lbl25_6, separate(25, 6))
        labelText(lbl25_7, separate(25, 7))
        labelText(lbl25_8, separate(25, 8))
        labelText(lbl25_9, separate(25, 9))
        labelText(lbl25_10, separate(25, 10))
        labelText(lbl25_11, separate(25, 11))
        labelText(lbl25_12, separate(25, 12))
        labelText(lbl25_13, separate(25, 13))
        total = 0
        For i = 14 To 100
            ' Suppose row 25 holds 5 at every second index from 14 to 100, that is 14, 16, up to
            ' 100. That is 44 entries, so lbl25_14 shows 220.
            total = total + separate(25, i)
        Next
        labelText(lbl25_14, total)

        labelText(lbl26_0, separate(26, 0))
        labelText(lbl26_1, separate(26, 1))
        labelText(lbl26_2, separate(26, 2))
        labelText(lbl26_3, separate(26, 3))
        labelText(lbl26_4, separate(26, 4))
        labelText(lbl26_5, separate(26, 5))
        labelText(lbl26_6, separate(26, 6))
        labelText(lbl26_7, separate(26, 7))
        labelText(lbl26_8, separate(26, 8))
        labelText(lbl26_9, separate(26, 9))
        labelText(lbl26_10, separate(26, 10))
        labelText(lbl26_11, separate(26, 11))
        labelText(lbl26_12, separate(26, 12))
        labelText(lbl26_13, separate(26, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(26, i)
        Next
        labelText(lbl26_14, total)

        labelText(lbl27_0, separate(27, 0))
        labelText(lbl27_1, separate(27, 1))
        labelText(lbl27_2, separate(27, 2))
        labelText(lbl27_3, separate(27, 3))
        labelText(lbl27_4, separate(27, 4))
        labelText(lbl27_5, separate(27, 5))
        labelText(lbl27_6, separate(27, 6))
        labelText(lbl27_7, separate(27, 7))
        labelText(lbl27_8, separate(27, 8))
        labelText(lbl27_9, separate(27, 9))
        labelText(lbl27_10, separate(27, 10))
        labelText(lbl27_11, separate(27, 11))
        labelText(lbl27_12, separate(27, 12))
        labelText(lbl27_13, separate(27, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(27, i)
        Next
        labelText(lbl27_14, total)

        labelText(lbl28_0, separate(28, 0))
        labelText(lbl28_1, separate(28, 1))
        labelText(lbl28_2, separate(28, 2))
        labelText(lbl28_3, separate(28, 3))
        labelText(lbl28_4, separate(28, 4))
        labelText(lbl28_5, separate(28, 5))
        labelText(lbl28_6, separate(28, 6))
        labelText(lbl28_7, separate(28, 7))
        labelText(lbl28_8, separate(28, 8))
        labelText(lbl28_9, separate(28, 9))
        labelText(lbl28_10, separate(28, 10))
        labelText(lbl28_11, separate(28, 11))
        labelText(lbl28_12, separate(28, 12))
        labelText(lbl28_13, separate(28, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(28, i)
        Next
        labelText(lbl28_14, total)

        labelText(lbl29_0, separate(29, 0))
        labelText(lbl29_1, separate(29, 1))
        labelText(lbl29_2, separate(29, 2))
        labelText(lbl29_3, separate(29, 3))
        labelText(lbl29_4, separate(29, 4))
        labelText(lbl29_5, separate(29, 5))
        labelText(lbl29_6, separate(29, 6))
        labelText(lbl29_7, separate(29, 7))
        labelText(lbl29_8, separate(29, 8))
        labelText(lbl29_9, separate(29, 9))
        labelText(lbl29_10, separate(29, 10))
        labelText(lbl29_11, separate(29, 11))
        labelText(lbl29_12, separate(29, 12))
        labelText(lbl29_13, separate(29, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(29, i)
        Next
        labelText(lbl29_14, total)

        ' In row 30, as elsewhere, a zero stored at any column from 0 to 13 is still passed to
        ' labelText, so those labels are rewritten even when their count is zero.
        labelText(lbl30_0, separate(30, 0))
        labelText(lbl30_1, separate(30, 1))
        labelText(lbl30_2, separate(30, 2))
        labelText(lbl30_3, separate(30, 3))
        labelText(lbl30_4, separate(30, 4))
        labelText(lbl30_5, separate(30, 5))
        labelText(lbl30_6, separate(30, 6))
        labelText(lbl30_7, separate(30, 7))
        labelText(lbl30_8, separate(30, 8))
        labelText(lbl30_9, separate(30, 9))
        labelText(lbl30_10, separate(30, 10))
        labelText(lbl30_11, separate(30, 11))
        labelText(lbl30_12, separate(30, 12))
        labelText(lbl30_13, separate(30, 13))
        total = 0
        For i = 14 To 100
            ' The sum for row 30 has the same cost as any other row, 87 reads, whether the entries
            ' are zero or not.
            total = total + separate(30, i)
        Next
        labelText(lbl30_14, total)

        labelText(lbl31_0, separate(31, 0))
        labelText(lbl31_1, separate(31, 1))
        labelText(lbl31_2, separate(31, 2))
        labelText(lbl31_3, separate(31, 3))
        labelText(lbl31_4, separate(31, 4))
        labelText(lbl31_5, separate(31, 5))
        labelText(lbl31_6, separate(31, 6))
        labelText(lbl31_7, separate(31, 7))
        labelText(lbl31_8, separate(31, 8))
        labelText(lbl31_9, separate(31, 9))
        labelText(lbl31_10, separate(31, 10))
        labelText(lbl31_11, separate(31, 11))
        labelText(lbl31_12, separate(31, 12))
        labelText(lbl31_13, separate(31, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(31, i)
        Next
        labelText(lbl31_14, total)

        labelText(lbl32_0, separate(32, 0))
        labelText(lbl32_1, separate(32, 1))
        labelText(lbl32_2, separate(32, 2))
        labelText(lbl32_3, separate(32, 3))
        labelText(lbl32_4, separate(32, 4))
        labelText(lbl32_5, separate(32, 5))
        labelText(lbl32_6, separate(32, 6))
        labelText(lbl32_7, separate(32, 7))
        labelText(lbl32_8, separate(32, 8))
        labelText(lbl32_9, separate(32, 9))
        labelText(lbl32_10, separate(32, 10))
        labelText(lbl32_11, separate(32, 11))
        labelText(lbl32_12, separate(32, 12))
        labelText(lbl32_13, separate(32, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(32, i)
        Next
        labelText(lbl32_14, total)

        labelText(lbl33_0, separate(33, 0))
        labelText(lbl33_1, separate(33, 1))
        labelText(lbl33_2, separate(33, 2))
        labelText(lbl33_3, separate(33, 3))
        labelText(lbl33_4, separate(33, 4))
        labelText(lbl33_5, separate(33, 5))
        labelText(lbl33_6, separate(33, 6))
        labelText(lbl33_7, separate(33, 7))
        labelText(lbl33_8, separate(33, 8))
        labelText(lbl33_9, separate(33, 9))
        labelText(lbl33_10, separate(33, 10))
        labelText(lbl33_11, separate(33, 11))
        labelText(lbl33_12, separate(33, 12))
        labelText(lbl33_13, separate(33, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(33, i)
        Next
        labelText(lbl33_14, total)

        labelText(lbl34_0, separate(34, 0))
        labelText(lbl34_1, separate(34, 1))
        labelText(lbl34_2, separate(34, 2))
        labelText(lbl34_3, separate(34, 3))
        labelText(lbl34_4, separate(34, 4))
        labelText(lbl34_5, separate(34, 5))
        labelText(lbl34_6, separate(34, 6))
        labelText(lbl34_7, separate(34, 7))
        labelText(lbl34_8, separate(34, 8))
        labelText(lbl34_9, separate(34, 9))
        labelText(lbl34_10, separate(34, 10))
        labelText(lbl34_11, separate(34, 11))
        labelText(lbl34_12, separate(34, 12))
        labelText(lbl34_13, separate(34, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(34, i)
        Next
        labelText(lbl34_14, total)

        ' Row 35 block: the same fourteen direct reads come first, then the reset, the loop and
        ' the summed label.
        labelText(lbl35_0, separate(35, 0))
        labelText(lbl35_1, separate(35, 1))
        labelText(lbl35_2, separate(35, 2))
        labelText(lbl35_3, separate(35, 3))
        labelText(lbl35_4, separate(35, 4))
        labelText(lbl35_5, separate(35, 5))
        labelText(lbl35_6, separate(35, 6))
        labelText(lbl35_7, separate(35, 7))
        labelText(lbl35_8, separate(35, 8))
        labelText(lbl35_9, separate(35, 9))
        labelText(lbl35_10, separate(35, 10))
        labelText(lbl35_11, separate(35, 11))
        labelText(lbl35_12, separate(35, 12))
        labelText(lbl35_13, separate(35, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(35, i)
        Next
        labelText(lbl35_14, total)

        labelText(lbl36_0, separate(36, 0))
        labelText(lbl36_1, separate(36, 1))
        labelText(lbl36_2, separate(36, 2))
        labelText(lbl36_3, separate(36, 3))
        labelText(lbl36_4, separate(36, 4))
        labelText(lbl36_5, separate(36, 5))
        labelText(lbl36_6, separate(36, 6))
        labelText(lbl36_7, separate(36, 7))
        labelText(lbl36_8, separate(36, 8))
        labelText(lbl36_9, separate(36, 9))
        labelText(lbl36_10, separate(36, 10))
        labelText(lbl36_11, separate(36, 11))
        labelText(lbl36_12, separate(36, 12))
        labelText(lbl36_13, separate(36, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(36, i)
        Next
        labelText(lbl36_14, total)

        labelText(lbl37_0, separate(37, 0))
        labelText(lbl37_1, separate(37, 1))
        labelText(lbl37_2, separate(37, 2))
        labelText(lbl37_3, separate(37, 3))
        labelText(lbl37_4, separate(37, 4))
        labelText(lbl37_5, separate(37, 5))
        labelText(lbl37_6, separate(37, 6))
        labelText(lbl37_7, separate(37, 7))
        labelText(lbl37_8, separate(37, 8))
        labelText(lbl37_9, separate(37, 9))
        labelText(lbl37_10, separate(37, 10))
        labelText(lbl37_11, separate(37, 11))
        labelText(lbl37_12, separate(37, 12))
        labelText(lbl37_13, separate(37, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(37, i)
        Next
        labelText(lbl37_14, total)

        labelText(lbl38_0, separate(38, 0))
        labelText(lbl38_1, separate(38, 1))
        labelText(lbl38_2, separate(38, 2))
        labelText(lbl38_3, separate(38, 3))
        labelText(lbl38_4, separate(38, 4))
        labelText(lbl38_5, separate(38, 5))
        labelText(lbl38_6, separate(38, 6))
        labelText(lbl38_7, separate(38, 7))
        labelText(lbl38_8, separate(38, 8))
        labelText(lbl38_9, separate(38, 9))
        labelText(lbl38_10, separate(38, 10))
        labelText(lbl38_11, separate(38, 11))
        labelText(lbl38_12, separate(38, 12))
        labelText(lbl38_13, separate(38, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(38, i)
        Next
        labelText(lbl38_14, total)

        labelText(lbl39_0, separate(39, 0))
        labelText(lbl39_1, separate(39, 1))
        labelText(lbl39_2, separate(39, 2))
        labelText(lbl39_3, separate(39, 3))
        labelText(lbl39_4, separate(39, 4))
        labelText(lbl39_5, separate(39, 5))
        labelText(lbl39_6, separate(39, 6))
        labelText(lbl39_7, separate(39, 7))
        labelText(lbl39_8, separate(39, 8))
        labelText(lbl39_9, separate(39, 9))
        labelText(lbl39_10, separate(39, 10))
        labelText(lbl39_11, separate(39, 11))
        labelText(lbl39_12, separate(39, 12))
        labelText(lbl39_13, separate(39, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(39, i)
        Next
        labelText(lbl39_14, total)

        ' Rows 40 to 49 are the last ten written. They are the rows most likely to keep old text
        ' if an overflow happens in any earlier row.
        labelText(lbl40_0, separate(40, 0))
        labelText(lbl40_1, separate(40, 1))
        labelText(lbl40_2, separate(40, 2))
        labelText(lbl40_3, separate(40, 3))
        labelText(lbl40_4, separate(40, 4))
        labelText(lbl40_5, separate(40, 5))
        labelText(lbl40_6, separate(40, 6))
        labelText(lbl40_7, separate(40, 7))
        labelText(lbl40_8, separate(40, 8))
        labelText(lbl40_9, separate(40, 9))
        labelText(lbl40_10, separate(40, 10))
        labelText(lbl40_11, separate(40, 11))
        labelText(lbl40_12, separate(40, 12))
        labelText(lbl40_13, separate(40, 13))
        total = 0
        For i = 14 To 100
            ' Suppose row 40 holds 200 at each of 20 indexes in the range 14 to 100. The total is
            ' 4000, well inside Int16, and lbl40_14 shows 4000.
            total = total + separate(40, i)
        Next
        labelText(lbl40_14, total)

        labelText(lbl41_0, separate(41, 0))
        labelText(lbl41_1, separate(41, 1))
        labelText(lbl41_2, separate(41, 2))
        labelText(lbl41_3, separate(41, 3))
        labelText(lbl41_4, separate(41, 4))
        labelText(lbl41_5, separate(41, 5))
        labelText(lbl41_6, separate(41, 6))
        labelText(lbl41_7, separate(41, 7))
        labelText(lbl41_8, separate(41, 8))
        labelText(lbl41_9, separate(41, 9))
        labelText(lbl41_10, separate(41, 10))
        labelText(lbl41_11, separate(41, 11))
        labelText(lbl41_12, separate(41, 12))
        labelText(lbl41_13, separate(41, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(41, i)
        Next
        labelText(lbl41_14, total)

        labelText(lbl42_0, separate(42, 0))
        labelText(lbl42_1, separate(42, 1))
        labelText(lbl42_2, separate(42, 2))
        labelText(lbl42_3, separate(42, 3))
        labelText(lbl42_4, separate(42, 4))
        labelText(lbl42_5, separate(42, 5))
        labelText(lbl42_6, separate(42, 6))
        labelText(lbl42_7, separate(42, 7))
        labelText(lbl42_8, separate(42, 8))
        labelText(lbl42_9, separate(42, 9))
        labelText(lbl42_10, separate(42, 10))
        labelText(lbl42_11, separate(42, 11))
        labelText(lbl42_12, separate(42, 12))
        labelText(lbl42_13, separate(42, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(42, i)
        Next
        labelText(lbl42_14, total)

        labelText(lbl43_0, separate(43, 0))
        labelText(lbl43_1, separate(43, 1))
        labelText(lbl43_2, separate(43, 2))
        labelText(lbl43_3, separate(43, 3))
        labelText(lbl43_4, separate(43, 4))
        labelText(lbl43_5, separate(43, 5))
        labelText(lbl43_6, separate(43, 6))
        labelText(lbl43_7, separate(43, 7))
        labelText(lbl43_8, separate(43, 8))
        labelText(lbl43_9, separate(43, 9))
        labelText(lbl43_10, separate(43, 10))
        labelText(lbl43_11, separate(43, 11))
        labelText(lbl43_12, separate(43, 12))
        labelText(lbl43_13, separate(43, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(43, i)
        Next
        labelText(lbl43_14, total)

        labelText(lbl44_0, separate(44, 0))
        labelText(lbl44_1, separate(44, 1))
        labelText(lbl44_2, separate(44, 2))
        labelText(lbl44_3, separate(44, 3))
        labelText(lbl44_4, separate(44, 4))
        labelText(lbl44_5, separate(44, 5))
        labelText(lbl44_6, separate(44, 6))
        labelText(lbl44_7, separate(44, 7))
        labelText(lbl44_8, separate(44, 8))
        labelText(lbl44_9, separate(44, 9))
        labelText(lbl44_10, separate(44, 10))
        labelText(lbl44_11, separate(44, 11))
        labelText(lbl44_12, separate(44, 12))
        labelText(lbl44_13, separate(44, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(44, i)
        Next
        labelText(lbl44_14, total)

        ' Row 45 keeps the same fifteen-label layout. The label names here must exist as members
        ' of the form, just as for every other row, or the class does not compile.
        labelText(lbl45_0, separate(45, 0))
        labelText(lbl45_1, separate(45, 1))
        labelText(lbl45_2, separate(45, 2))
        labelText(lbl45_3, separate(45, 3))
        labelText(lbl45_4, separate(45, 4))
        labelText(lbl45_5, separate(45, 5))
        labelText(lbl45_6, separate(45, 6))
        labelText(lbl45_7, separate(45, 7))
        labelText(lbl45_8, separate(45, 8))
        labelText(lbl45_9, separate(45, 9))
        labelText(lbl45_10, separate(45, 10))
        labelText(lbl45_11, separate(45, 11))
        labelText(lbl45_12, separate(45, 12))
        labelText(lbl45_13, separate(45, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(45, i)
        Next
        labelText(lbl45_14, total)

        labelText(lbl46_0, separate(46, 0))
        labelText(lbl46_1, separate(46, 1))
        labelText(lbl46_2, separate(46, 2))
        labelText(lbl46_3, separate(46, 3))
        labelText(lbl46_4, separate(46, 4))
        labelText(lbl46_5, separate(46, 5))
        labelText(lbl46_6, separate(46, 6))
        labelText(lbl46_7, separate(46, 7))
        labelText(lbl46_8, separate(46, 8))
        labelText(lbl46_9, separate(46, 9))
        labelText(lbl46_10, separate(46, 10))
        labelText(lbl46_11, separate(46, 11))
        labelText(lbl46_12, separate(46, 12))
        labelText(lbl46_13, separate(46, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(46, i)
        Next
        labelText(lbl46_14, total)

        labelText(lbl47_0, separate(47, 0))
        labelText(lbl47_1, separate(47, 1))
        labelText(lbl47_2, separate(47, 2))
        labelText(lbl47_3, separate(47, 3))
        labelText(lbl47_4, separate(47, 4))
        labelText(lbl47_5, separate(47, 5))
        labelText(lbl47_6, separate(47, 6))
        labelText(lbl47_7, separate(47, 7))
        labelText(lbl47_8, separate(47, 8))
        labelText(lbl47_9, separate(47, 9))
        labelText(lbl47_10, separate(47, 10))
        labelText(lbl47_11, separate(47, 11))
        labelText(lbl47_12, separate(47, 12))
        labelText(lbl47_13, separate(47, 13))
        total = 0
        For i = 14 To 100
            total = total + separate(47, i)
        Next
        labelText(lbl47_14, total)

        ' Row 48 is the next-to-last row. Only row 49's fifteen labels are written after this
        ' block.
        labelText(lbl48_0, separate(48, 0))
        labelText(lbl48_1, separate(48, 1))
        labelText(lbl48_2, separate(48, 2))
        labelText(lbl48_3, separate(48, 3))
        labelText(lbl48_4, separate(48, 4))
        labelText(lbl48_5, separate(48, 5))
        labelText(lbl48_6, separate(48, 6))
        labelText(lbl48_7, separate(48, 7))
        labelText(lbl48_8, separate(48, 8))
        labelText(lbl48_9, separate(48, 9))
        labelText(lbl48_10, separate(48, 10))
        labelText(lbl48_11, separate(48, 11))
        labelText(lbl48_12, separate(48, 12))
        labelText(lbl48_13, separate(48, 13))
        total = 0
        For i = 14 To 100
            ' As in every row, i runs from 14 to 100 for row 48, and total is reset just before
            ' this loop.
            total = total + separate(48, i)
        Next
        labelText(lbl48_14, total)

        ' Row 49 is the last row read. Any rows of separate above 49 are not shown on this form.
        labelText(lbl49_0, separate(49, 0))
        ' Row 49 follows the same order as the other rows: column 0 first, then columns 1 to 13,
        ' then the sum.
        labelText(lbl49_1, separate(49, 1))
        labelText(lbl49_2, separate(49, 2))
        labelText(lbl49_3, separate(49, 3))
        labelText(lbl49_4, separate(49, 4))
        labelText(lbl49_5, separate(49, 5))
        labelText(lbl49_6, separate(49, 6))
        labelText(lbl49_7, separate(49, 7))
        labelText(lbl49_8, separate(49, 8))
        labelText(lbl49_9, separate(49, 9))
        labelText(lbl49_10, separate(49, 10))
        labelText(lbl49_11, separate(49, 11))
        labelText(lbl49_12, separate(49, 12))
        ' lbl49_13 is the last single-value label this method writes; after it, only the summed
        ' label for row 49 remains.
        labelText(lbl49_13, separate(49, 13))
        ' Reset for the last row. The same Int16 limit applies to this sum as to every other row.
        total = 0
        ' This is the final loop of the method; when it ends, i holds 101 and is not used again.
        For i = 14 To 100
            ' An overflow here, in the last row, leaves every label written except lbl49_14, which
            ' keeps its text from an earlier call.
            total = total + separate(49, i)
        Next
        ' Combined count for values 14 to 100 of row 49, the last label written by this method.
        labelText(lbl49_14, total)
    End Sub
End Class
