' Counts how many draws pass between successive appearances of each number in the draw rows loaded
' through Frm1.loadpass, then shows those counts in labels. The option handlers call
' countSeperate, which fills the shared fields separate (per number and gap), separateSum (per gap
' over all numbers), max, maxCount and maxSum. The handlers then call showText and showTextSum to
' write those fields into labels. Counting must come first, because labelText and labelTextSum
' colour a label red by comparing it with maxCount or maxSum as the last count left them. Loading
' centres the form over Frm1 and selects the 49 option, which triggers the first count.
Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

#Region " labelText "
    ''' <summary>
    ''' Shows one per-number gap count: zero or negative gives a blank label rather than "0". Any
    ''' label whose value equals maxCount turns red, so tied maxima are all highlighted.
    ''' </summary>
    Private Sub labelText(ByRef l As Label, ByVal n As Int16)
        If n > 0 Then
            l.Text = CStr(n)
        Else
            l.Text = ""
        End If
        If n = maxCount Then
            l.ForeColor = Color.Red
        Else
            l.ForeColor = Color.Black
        End If
    End Sub
#End Region
#Region " showTextSum "
    ''' <summary>
    ''' Label k shows separateSum(k) for gaps 0 to 82, so each label is one gap length summed over
    ''' all numbers.
    ''' </summary>
    Private Sub showTextSum()
        labelTextSum(lblSum0, separateSum(0))
        labelTextSum(lblSum1, separateSum(1))
        labelTextSum(lblSum2, separateSum(2))
        labelTextSum(lblSum3, separateSum(3))
        labelTextSum(lblSum4, separateSum(4))
        labelTextSum(lblSum5, separateSum(5))
        labelTextSum(lblSum6, separateSum(6))
        labelTextSum(lblSum7, separateSum(7))
        labelTextSum(lblSum8, separateSum(8))
        labelTextSum(lblSum9, separateSum(9))
        labelTextSum(lblSum10, separateSum(10))
        labelTextSum(lblSum11, separateSum(11))
        labelTextSum(lblSum12, separateSum(12))
        labelTextSum(lblSum13, separateSum(13))
        labelTextSum(lblSum14, separateSum(14))
        labelTextSum(lblSum15, separateSum(15))
        labelTextSum(lblSum16, separateSum(16))
        labelTextSum(lblSum17, separateSum(17))
        labelTextSum(lblSum18, separateSum(18))
        labelTextSum(lblSum19, separateSum(19))
        labelTextSum(lblSum20, separateSum(20))
        labelTextSum(lblSum21, separateSum(21))
        labelTextSum(lblSum22, separateSum(22))
        labelTextSum(lblSum23, separateSum(23))
        labelTextSum(lblSum24, separateSum(24))
        labelTextSum(lblSum25, separateSum(25))
        labelTextSum(lblSum26, separateSum(26))
        labelTextSum(lblSum27, separateSum(27))
        labelTextSum(lblSum28, separateSum(28))
        labelTextSum(lblSum29, separateSum(29))
        labelTextSum(lblSum30, separateSum(30))
        labelTextSum(lblSum31, separateSum(31))
        labelTextSum(lblSum32, separateSum(32))
        labelTextSum(lblSum33, separateSum(33))
        labelTextSum(lblSum34, separateSum(34))
        labelTextSum(lblSum35, separateSum(35))
        labelTextSum(lblSum36, separateSum(36))
        labelTextSum(lblSum37, separateSum(37))
        labelTextSum(lblSum38, separateSum(38))
        labelTextSum(lblSum39, separateSum(39))
        labelTextSum(lblSum40, separateSum(40))
        labelTextSum(lblSum41, separateSum(41))
        labelTextSum(lblSum42, separateSum(42))
        labelTextSum(lblSum43, separateSum(43))
        labelTextSum(lblSum44, separateSum(44))
        labelTextSum(lblSum45, separateSum(45))
        labelTextSum(lblSum46, separateSum(46))
        labelTextSum(lblSum47, separateSum(47))
        labelTextSum(lblSum48, separateSum(48))
        labelTextSum(lblSum49, separateSum(49))
        labelTextSum(lblSum50, separateSum(50))
        labelTextSum(lblSum51, separateSum(51))
        labelTextSum(lblSum52, separateSum(52))
        labelTextSum(lblSum53, separateSum(53))
        labelTextSum(lblSum54, separateSum(54))
        labelTextSum(lblSum55, separateSum(55))
        labelTextSum(lblSum56, separateSum(56))
        labelTextSum(lblSum57, separateSum(57))
        labelTextSum(lblSum58, separateSum(58))
        labelTextSum(lblSum59, separateSum(59))
        labelTextSum(lblSum60, separateSum(60))
        labelTextSum(lblSum61, separateSum(61))
        labelTextSum(lblSum62, separateSum(62))
        labelTextSum(lblSum63, separateSum(63))
        labelTextSum(lblSum64, separateSum(64))
        labelTextSum(lblSum65, separateSum(65))
        labelTextSum(lblSum66, separateSum(66))
        labelTextSum(lblSum67, separateSum(67))
        labelTextSum(lblSum68, separateSum(68))
        labelTextSum(lblSum69, separateSum(69))
        labelTextSum(lblSum70, separateSum(70))
        labelTextSum(lblSum71, separateSum(71))
        labelTextSum(lblSum72, separateSum(72))
        labelTextSum(lblSum73, separateSum(73))
        labelTextSum(lblSum74, separateSum(74))
        labelTextSum(lblSum75, separateSum(75))
        labelTextSum(lblSum76, separateSum(76))
        labelTextSum(lblSum77, separateSum(77))
        labelTextSum(lblSum78, separateSum(78))
        labelTextSum(lblSum79, separateSum(79))
        labelTextSum(lblSum80, separateSum(80))
        labelTextSum(lblSum81, separateSum(81))
        labelTextSum(lblSum82, separateSum(82))
        ' Gaps of 83 through 100 share the last label as a single bucket. For example, if
        ' separateSum(83) = 2 and separateSum(90) = 1, lblSum83 shows 3. That bucket is compared
        ' with maxSum like any single gap.
        Dim SumTemp As Int16 = 0
        For i As Int16 = 83 To 100
            SumTemp += separateSum(i)
        Next
        labelTextSum(lblSum83, SumTemp)
    End Sub
#End Region
#Region " labelTextSum "
    ''' <summary>
    ''' Same rule as labelText, but the red highlight is tested against maxSum, the largest entry of
    ''' separateSum.
    ''' </summary>
    Private Sub labelTextSum(ByRef l As Label, ByVal n As Int16)
        If n > 0 Then
            l.Text = CStr(n)
        Else
            l.Text = ""
        End If
        If n = maxSum Then
            l.ForeColor = Color.Red
        Else
            l.ForeColor = Color.Black
        End If
    End Sub
#End Region
#Region " countSeperate "
    ''' <summary>
    ''' Any period other than "ALL" scans only the years from 2002 to RECENTYEAR.
    ''' </summary>
    Private Sub countSeperate(ByVal period As String)
        Dim i, k, l As Int16
        ' temp(j) is number j's current run of draws without a hit. It is local, so it starts at
        ' zero on each call. It is not reset between years, so a run carries across year
        ' boundaries.
        Dim temp(50) As Int16

        '清空
        Array.Clear(separateSum, 0, separateSum.Length)
        Array.Clear(separate, 0, separate.Length)
        max = 0 : maxCount = 0 : maxSum = 0

        ' Each year block scans a larger set of numbers (1-36, 1-40, 1-42, 1-45, 1-47, then 1-49
        ' below). Numbers outside the current block are not scanned and keep their run counters
        ' unchanged.
        If period = "ALL" Then
            For k = 1976 To 1982
                ' loadpass refills ResultPassArray and numberDraw for year k. Rows 1 to numberDraw
                ' are scanned, and all seven columns of a row are checked.
                Frm1.loadpass(k, ResultPassArray, numberDraw, "SORT")
                For j As Int16 = 1 To 36
                    For i = 1 To numberDraw
                        '找到了
                        If ResultPassArray(i, 1) = j Or ResultPassArray(i, 2) = j Or ResultPassArray(i, 3) = j Or ResultPassArray(i, 4) = j _
                            Or ResultPassArray(i, 5) = j Or ResultPassArray(i, 6) = j Or ResultPassArray(i, 7) = j Then
                            ' On a hit, the run length just ended is the index. For example, if
                            ' number 7 is found in draws 1 and 4, draw 1 records gap 0, draws 2
                            ' and 3 raise temp(7) to 2, and draw 4 records gap 2. The run then
                            ' resets to 0.
                            separate(j, temp(j)) += 1
                            If separate(j, temp(j)) > maxCount Then maxCount = separate(j, temp(j))
                            separateSum(temp(j)) += 1
                            If separateSum(temp(j)) > maxSum Then maxSum = separateSum(temp(j))
                            temp(j) = 0
                        Else
                            ' A miss lengthens the run. max tracks the longest run seen for any
                            ' number, including a run still open when the scan ends.
                            temp(j) += 1
                            If temp(j) > max Then max = temp(j)
                        End If
                    Next i
                Next j
            Next k
            For k = 1983 To 1986
                Frm1.loadpass(k, ResultPassArray, numberDraw, "SORT")
                For j As Int16 = 1 To 40
                    ' In 1983, numbers 37 to 40 are scanned only from row 65. Earlier rows add
                    ' neither misses nor hits for them. The later blocks use the same pattern with
                    ' their own start rows.
                    If j >= 37 And k = 1983 Then
                        l = 65
                    Else
                        l = 1
                    End If
                    For i = l To numberDraw
                        '找到了
                        If ResultPassArray(i, 1) = j Or ResultPassArray(i, 2) = j Or ResultPassArray(i, 3) = j Or ResultPassArray(i, 4) = j _
                            Or ResultPassArray(i, 5) = j Or ResultPassArray(i, 6) = j Or ResultPassArray(i, 7) = j Then
                            separate(j, temp(j)) += 1
                            If separate(j, temp(j)) > maxCount Then maxCount = separate(j, temp(j))
                            separateSum(temp(j)) += 1
                            If separateSum(temp(j)) > maxSum Then maxSum = separateSum(temp(j))
                            temp(j) = 0
                        Else
                            temp(j) += 1
                            If temp(j) > max Then max = temp(j)
                        End If
                    Next i
                Next j
            Next k
            For k = 1987 To 1989
                Frm1.loadpass(k, ResultPassArray, numberDraw, "SORT")
                For j As Int16 = 1 To 42
                    If j >= 41 And k = 1987 Then
                        l = 79
                    Else
                        l = 1
                    End If
                    For i = l To numberDraw
                        '找到了
                        If ResultPassArray(i, 1) = j Or ResultPassArray(i, 2) = j Or ResultPassArray(i, 3) = j Or ResultPassArray(i, 4) = j _
                            Or ResultPassArray(i, 5) = j Or ResultPassArray(i, 6) = j Or ResultPassArray(i, 7) = j Then
                            separate(j, temp(j)) += 1
                            If separate(j, temp(j)) > maxCount Then maxCount = separate(j, temp(j))
                            separateSum(temp(j)) += 1
                            If separateSum(temp(j)) > maxSum Then maxSum = separateSum(temp(j))
                            temp(j) = 0
                        Else
                            temp(j) += 1
                            If temp(j) > max Then max = temp(j)
                        End If
                    Next i
                Next j
            Next k
            For k = 1990 To 1995
                Frm1.loadpass(k, ResultPassArray, numberDraw, "SORT")
                For j As Int16 = 1 To 45
                    If j >= 43 And k = 1990 Then
                        l = 8
                    Else
                        l = 1
                    End If
                    For i = l To numberDraw
                        '找到了
                        If ResultPassArray(i, 1) = j Or ResultPassArray(i, 2) = j Or ResultPassArray(i, 3) = j Or ResultPassArray(i, 4) = j _
                            Or ResultPassArray(i, 5) = j Or ResultPassArray(i, 6) = j Or ResultPassArray(i, 7) = j Then
                            separate(j, temp(j)) += 1
                            If separate(j, temp(j)) > maxCount Then maxCount = separate(j, temp(j))
                            separateSum(temp(j)) += 1
                            If separateSum(temp(j)) > maxSum Then maxSum = separateSum(temp(j))
                            temp(j) = 0
                        Else
                            temp(j) += 1
                            If temp(j) > max Then max = temp(j)
                        End If
                    Next i
                Next j
            Next k
            For k = 1996 To 2001
                Frm1.loadpass(k, ResultPassArray, numberDraw, "SORT")
                For j As Int16 = 1 To 47
                    If j >= 46 And k = 1996 Then
                        l = 46
                    Else
                        l = 1
                    End If
                    For i = l To numberDraw
                        '找到了
                        If ResultPassArray(i, 1) = j Or ResultPassArray(i, 2) = j Or ResultPassArray(i, 3) = j Or ResultPassArray(i, 4) = j _
                            Or ResultPassArray(i, 5) = j Or ResultPassArray(i, 6) = j Or ResultPassArray(i, 7) = j Then
                            separate(j, temp(j)) += 1
                            If separate(j, temp(j)) > maxCount Then maxCount = separate(j, temp(j))
                            separateSum(temp(j)) += 1
                            If separateSum(temp(j)) > maxSum Then maxSum = separateSum(temp(j))
                            temp(j) = 0
                        Else
                            temp(j) += 1
                            If temp(j) > max Then max = temp(j)
                        End If
                    Next i
                Next j
            Next k
        End If

        ' This block runs for both periods. For "ALL", it continues the run counters left by the
        ' 1976-2001 blocks.
        For k = 2002 To RECENTYEAR
            Frm1.loadpass(k, ResultPassArray, numberDraw, "SORT")
            ' Years with no rows are skipped entirely, so they add no misses to any run.
            If numberDraw > 0 Then
                For j As Int16 = 1 To 49
                    ' In 2002, numbers 48 and 49 are scanned only from row 53 onward.
                    If j >= 48 And k = 2002 Then
                        l = 53
                    Else
                        l = 1
                    End If
                    For i = l To numberDraw
                        '找到了
                        If ResultPassArray(i, 1) = j Or ResultPassArray(i, 2) = j Or ResultPassArray(i, 3) = j Or ResultPassArray(i, 4) = j _
                            Or ResultPassArray(i, 5) = j Or ResultPassArray(i, 6) = j Or ResultPassArray(i, 7) = j Then
                            separate(j, temp(j)) += 1
                            If separate(j, temp(j)) > maxCount Then maxCount = separate(j, temp(j))
                            separateSum(temp(j)) += 1
                            If separateSum(temp(j)) > maxSum Then maxSum = separateSum(temp(j))
                            temp(j) = 0
                        Else
                            temp(j) += 1
                            If temp(j) > max Then max = temp(j)
                        End If
                    Next i
                Next j
            End If
        Next k
    End Sub
#End Region
#Region " initialButton "
    Private Sub initialButton()
        Dim yy As Int16
        yy = System.DateTime.Today.Year
        ' The caption's end year is the current year but never less than 2007.
        If yy < 2007 Then yy = 2007
        optALL.Text = "1976-" & CStr(yy)
    End Sub
#End Region

    Private Sub frmSeperateGraph_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is centred on Frm1, using the same arithmetic for both axes.
        Me.Left = Frm1.Left + (Frm1.Width / 2) - (Me.Width / 2)
        ' If centring over Frm1 would push the form past the left or right edge of the primary
        ' screen, the form is centred on that screen instead. Top and bottom are checked the same
        ' way below.
        If Me.Left < 1 Or Me.Right > Windows.Forms.Screen.PrimaryScreen.Bounds.Width Then
            Me.Left = (Windows.Forms.Screen.PrimaryScreen.Bounds.Width / 2) - (Me.Width / 2)
        End If
        Me.Top = Frm1.Top + (Frm1.Height / 2) - (Me.Height / 2)
        If Me.Top < 1 Or Me.Bottom > Windows.Forms.Screen.PrimaryScreen.Bounds.Height Then
            Me.Top = (Windows.Forms.Screen.PrimaryScreen.Bounds.Height / 2) - (Me.Height / 2)
        End If

        initialButton()
        ' Setting Checked raises opt49_CheckedChanged when the value changes, and that handler
        ' performs the first count and fills the labels.
        opt49.Checked = True

        Me.Show()
    End Sub

    Private Sub frmSeperateGraph_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Frm1's button is re-enabled when this form closes.
        Frm1.btnSeperateGraph.Enabled = True
    End Sub

#Region " opt49_CheckedChanged "
    Private Sub opt49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt49.CheckedChanged
        ' CheckedChanged also fires on the option being unchecked. This guard keeps the count from
        ' running for the option the user just left.
        If opt49.Checked Then
            '49期
            grpSeperateGraph.Text = "49 時期 相隔期數統計"
            grpSeperateSumGraph.Text = "49 時期 整體相隔期數統計"
            countSeperate("49")
            showText()
            showTextSum()
            ' max is the longest run between hits found in this count. It is appended to both
            ' titles.
            grpSeperateGraph.Text = "49 時期 相隔期數統計 (最多相隔" & max & "期)"
            grpSeperateSumGraph.Text = "49 時期 整體相隔期數統計 (最多相隔" & max & "期)"
        End If
    End Sub
#End Region

    Private Sub optALL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optALL.CheckedChanged
        ' The same guard as opt49 applies. Here the period is "ALL", so every year block from 1976
        ' is scanned.
        If optALL.Checked Then
            '全部
            grpSeperateGraph.Text = optALL.Text & " 相隔期數統計"
            grpSeperateSumGraph.Text = optALL.Text & " 整體相隔期數統計"
            ' optALL.Text was set by initialButton during Load, so the titles carry the year range
            ' shown on the option.
            countSeperate("ALL")
            showText()
            showTextSum()
            grpSeperateGraph.Text = optALL.Text & " 相隔期數統計 (最多相隔" & max & "期)"
            grpSeperateSumGraph.Text = optALL.Text & " 整體相隔期數統計 (最多相隔" & max & "期)"
        End If
    End Sub

End Class
