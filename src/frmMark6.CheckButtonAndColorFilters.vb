' Handles the ball checkboxes numbered 38 to 49, sorts six numbers, generates a random draw,
' resets the prize labels and tests six-number combinations against filters. A generated draw goes
' into Result1, with slots 1 to 6 in ascending order and a seventh distinct number in slot 7, and
' is then shown in txtResult1 to txtResult7. cmdCompGen clears the prize labels before generating
' and then enables cmdCheck, whose click passes fixed arguments to checkPrize. Each filter
' function returns False when the six numbers match the filter, meaning the combination is
' rejected, and True otherwise. The run filter only works correctly when the numbers arrive in
' ascending order.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set back to its zero text by clearPrize together with the other prize and money labels.
    ''' </summary>
    Public WithEvents lblPrincipal As System.Windows.Forms.Label

    ''' <summary>
    ''' Each handler passes its own ball number and its own checkbox to BallClick. CheckedChanged
    ''' fires on every change of checked state, including changes made in code.
    ''' </summary>
    Private Sub chkBall38_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall38.CheckedChanged
        BallClick(38, chkBall38)
    End Sub

    Private Sub chkBall39_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall39.CheckedChanged
        BallClick(39, chkBall39)
    End Sub

    Private Sub chkBall40_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall40.CheckedChanged
        BallClick(40, chkBall40)
    End Sub

    Private Sub chkBall41_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall41.CheckedChanged
        BallClick(41, chkBall41)
    End Sub

    Private Sub chkBall42_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall42.CheckedChanged
        BallClick(42, chkBall42)
    End Sub

    Private Sub chkBall43_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall43.CheckedChanged
        BallClick(43, chkBall43)
    End Sub

    Private Sub chkBall44_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall44.CheckedChanged
        BallClick(44, chkBall44)
    End Sub

    Private Sub chkBall45_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall45.CheckedChanged
        BallClick(45, chkBall45)
    End Sub

    Private Sub chkBall46_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall46.CheckedChanged
        BallClick(46, chkBall46)
    End Sub

    Private Sub chkBall47_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall47.CheckedChanged
        BallClick(47, chkBall47)
    End Sub

    Private Sub chkBall48_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall48.CheckedChanged
        BallClick(48, chkBall48)
    End Sub

    Private Sub chkBall49_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkBall49.CheckedChanged
        BallClick(49, chkBall49)
    End Sub

    ''' <summary>
    ''' Exchange sort over z(1..6) that puts the six values in ascending order and writes them back
    ''' through ByRef. For example, 5,3,9,1,7,2 becomes 1,2,3,5,7,9.
    ''' </summary>
    Private Sub sortArray(ByRef x1 As Short, ByRef x2 As Short, ByRef x3 As Short, ByRef x4 As Short, ByRef x5 As Short, ByRef x6 As Short)
        Dim i, k As Short
        Dim z(7) As Short
        z(1) = x1
        z(2) = x2
        z(3) = x3
        z(4) = x4
        z(5) = x5
        z(6) = x6
        ' After pass i, z(i) holds the smallest of z(i..6), because any later smaller value is
        ' swapped into position i.
        For i = 1 To 5
            For k = i + 1 To 6
                If z(i) > z(k) Then
                    ' z(0) is the temporary for the swap, so the data occupies only indexes 1 to
                    ' 6.
                    z(0) = z(k)
                    z(k) = z(i)
                    z(i) = z(0)
                End If
            Next k
        Next i
        x1 = z(1) : x2 = z(2) : x3 = z(3) : x4 = z(4) : x5 = z(5) : x6 = z(6)
    End Sub

    ''' <summary>
    ''' Applies the same ascending sort to the numbers in txtResult1 to txtResult6 and leaves
    ''' txtResult7 alone. CInt throws on empty or non-numeric text, and CShort throws on values
    ''' outside the Short range.
    ''' </summary>
    Private Sub sortText()
        Dim i, k As Short
        Dim z(7) As Short
        z(1) = CShort(CInt(txtResult1.Text))
        z(2) = CShort(CInt(txtResult2.Text))
        z(3) = CShort(CInt(txtResult3.Text))
        z(4) = CShort(CInt(txtResult4.Text))
        z(5) = CShort(CInt(txtResult5.Text))
        z(6) = CShort(CInt(txtResult6.Text))
        For i = 1 To 5
            For k = i + 1 To 6
                If z(i) > z(k) Then
                    z(0) = z(k)
                    z(k) = z(i)
                    z(i) = z(0)
                End If
            Next k
        Next i
        txtResult1.Text = "" : txtResult2.Text = "" : txtResult3.Text = "" : txtResult4.Text = "" : txtResult5.Text = "" : txtResult6.Text = ""
        txtResult1.Text = CStr(z(1))
        txtResult2.Text = CStr(z(2))
        txtResult3.Text = CStr(z(3))
        txtResult4.Text = CStr(z(4))
        txtResult5.Text = CStr(z(5))
        txtResult6.Text = CStr(z(6))
    End Sub

    ''' <summary>
    ''' Sets the two counters that the tmrButton tick handler reads, and only then starts the timer.
    ''' </summary>
    Private Sub cmdCheck_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.MouseEnter
        animationButtonCount = 1
        animationButtonSelect = 4
        tmrButton.Enabled = True
    End Sub

    ''' <summary>
    ''' The timer is stopped before the image is restored, so no later tick replaces image 4 while
    ''' the pointer is outside the button.
    ''' </summary>
    Private Sub cmdCheck_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.MouseLeave
        tmrButton.Enabled = False
        cmdCheck.Image = ImageListButton24.Images.Item(4)
    End Sub

    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        checkPrize(1, "ONE")
    End Sub

    ''' <summary>
    ''' Draws six distinct numbers from 1 to 49 by marking flags, copies them to Result1 in
    ''' ascending order, adds a seventh unflagged number, and displays all seven.
    ''' </summary>
    Private Sub compGen()
        Dim i, k As Short
        Dim numberArray(50) As Boolean

        ' Seeds Rnd from the system timer, so each run produces a different sequence.
        Randomize()
        For i = 1 To 49
            numberArray(i) = False
        Next i

        k = 0
        While k < 6
            ' Rnd is in [0,1), so the result always falls between 1 and 49. For example, Rnd 0.999
            ' gives Int(48.951) + 1 = 49.
            i = CShort(Int(Rnd() * 49) + 1)
            ' A number that is already flagged is rejected and drawn again. The loop ends because
            ' at most seven of the 49 numbers are ever taken.
            If numberArray(i) = False Then
                numberArray(i) = True
                k = k + 1
            End If
        End While

        ' Scanning the flags from 1 upward gives ascending order without a sort. Flags at 3, 17,
        ' 22, 30, 41 and 48 fill Result1(1) to Result1(6) with those values in that order.
        k = 1
        For i = 1 To 49
            If numberArray(i) = True Then
                Result1(k) = CByte(i)
                k = k + 1
            End If
        Next i

        k = 0
        ' Runs until it gets one unflagged number. The flag keeps it distinct from the first six,
        ' and i still holds it when the loop exits, which the next line relies on.
        While k < 1
            i = CShort(Int(Rnd() * 49) + 1)
            If numberArray(i) = False Then
                numberArray(i) = True
                k = k + 1
            End If
        End While
        Result1(7) = CByte(i)
        ' Resets only the year selection, and only when the year or draw selection is away from
        ' index 0.
        If cboCheckYear.SelectedIndex <> 0 Or cboCheckDraw.SelectedIndex <> 0 Then cboCheckYear.SelectedIndex = 0
        txtResult1.Text = "" : txtResult2.Text = "" : txtResult3.Text = "" : txtResult4.Text = "" : txtResult5.Text = "" : txtResult6.Text = "" : txtResult7.Text = ""
        txtResult1.Text = CStr(Result1(1))
        txtResult2.Text = CStr(Result1(2))
        txtResult3.Text = CStr(Result1(3))
        txtResult4.Text = CStr(Result1(4))
        txtResult5.Text = CStr(Result1(5))
        txtResult6.Text = CStr(Result1(6))
        txtResult7.Text = CStr(Result1(7))
    End Sub

    ''' <summary>
    ''' Prize labels are cleared before the new draw, and cmdCheck is enabled and focused afterwards
    ''' so it can be activated straight from the keyboard.
    ''' </summary>
    Private Sub cmdCompGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCompGen.Click
        clearPrize()
        compGen()
        cmdCheck.Enabled = True
        cmdCheck.Focus()
    End Sub

    ''' <summary>
    ''' Returns all seven count labels and the three money labels to zero, and sets the profit
    ''' colour back to white.
    ''' </summary>
    Private Sub clearPrize()
        lbl1st.Text = "頭獎: 0"
        lbl2nd.Text = "二獎: 0"
        lbl3rd.Text = "三獎: 0"
        lbl4th.Text = "四獎: 0"
        lbl5th.Text = "五獎: 0"
        lbl6th.Text = "六獎: 0"
        lbl7th.Text = "七獎: 0"
        lblWin.Text = "獎金$ 0"
        lblPrincipal.Text = "本金$ 0"
        lblWinLose.Text = "利潤$ 0"
        lblWinLose.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Rejects the combination (returns False) when it contains a run of at least filterValue
    ''' consecutive numbers, for filterValue "2" to "6". Runs are found only between neighbouring
    ''' arguments, so the arguments must be in ascending order. For example, 4,5,6,20,31,40 fails
    ''' under "3" and passes under "4". Any other filterValue passes every combination.
    ''' </summary>
    Public Function checkfilterSuccessive(ByVal filterValue As String, ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16) As Boolean
        If (filterValue = "6" And n1 + 1 = n2 And n2 + 1 = n3 And n3 + 1 = n4 And n4 + 1 = n5 And n5 + 1 = n6) Or _
            (filterValue = "5" And n1 + 1 = n2 And n2 + 1 = n3 And n3 + 1 = n4 And n4 + 1 = n5) Or _
            (filterValue = "5" And n2 + 1 = n3 And n3 + 1 = n4 And n4 + 1 = n5 And n5 + 1 = n6) Or _
            (filterValue = "4" And n1 + 1 = n2 And n2 + 1 = n3 And n3 + 1 = n4) Or _
            (filterValue = "4" And n2 + 1 = n3 And n3 + 1 = n4 And n4 + 1 = n5) Or _
            (filterValue = "4" And n3 + 1 = n4 And n4 + 1 = n5 And n5 + 1 = n6) Or _
            (filterValue = "3" And n1 + 1 = n2 And n2 + 1 = n3) Or _
            (filterValue = "3" And n2 + 1 = n3 And n3 + 1 = n4) Or _
            (filterValue = "3" And n3 + 1 = n4 And n4 + 1 = n5) Or _
            (filterValue = "3" And n4 + 1 = n5 And n5 + 1 = n6) Or _
            (filterValue = "2" And n1 + 1 = n2) Or _
            (filterValue = "2" And n2 + 1 = n3) Or _
            (filterValue = "2" And n3 + 1 = n4) Or _
            (filterValue = "2" And n4 + 1 = n5) Or _
            (filterValue = "2" And n5 + 1 = n6) Then
            checkfilterSuccessive = False
        Else
            checkfilterSuccessive = True
        End If
    End Function
    ''' <summary>
    ''' Counts how many of the three number groups appear at least once. Each group sets a flag of 1
    ''' rather than adding to a count, so totalColor ranges from 0 to 3. Under "2", one group alone
    ''' is rejected; under "3", all three groups must appear. Other filter values, and numbers
    ''' outside 1 to 49, impose nothing.
    ''' </summary>
    Public Function checkfilterColorMin(ByVal filterValue As String, ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16) As Boolean
        Dim c1 As Short = 0
        Dim c2 As Short = 0
        Dim c3 As Short = 0
        Dim totalColor As Short = 0

        ' The three Case lists split 1 to 49 into groups of 17, 16 and 16 with no overlap. The
        ' same lists are repeated for each argument here and in checkfilterColor, so a change to
        ' one list must be made everywhere.
        Select Case n1
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 = 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 = 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 = 1
        End Select
        Select Case n2
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 = 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 = 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 = 1
        End Select
        Select Case n3
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 = 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 = 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 = 1
        End Select
        Select Case n4
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 = 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 = 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 = 1
        End Select
        Select Case n5
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 = 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 = 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 = 1
        End Select
        Select Case n6
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 = 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 = 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 = 1
        End Select
        totalColor = c1 + c2 + c3
        If (filterValue = "2" And totalColor < 2) Or _
            (filterValue = "3" And totalColor < 3) Then
            checkfilterColorMin = False
        Else
            checkfilterColorMin = True
        End If
    End Function
    ''' <summary>
    ''' Counts how many of the six numbers fall in each group. c1 is the first list, c2 the second
    ''' and c3 the third, so c1+c2+c3 is 6 when every number is between 1 and 49. For example,
    ''' 1,2,7,3,5,6 gives c1=3, c2=1 and c3=2. A colorType other than the four handled cases assigns
    ''' nothing, so the function returns its default of False.
    ''' </summary>
    Public Function checkfilterColor(ByVal filterValue As String, ByVal n1 As Int16, ByVal n2 As Int16, ByVal n3 As Int16, ByVal n4 As Int16, ByVal n5 As Int16, ByVal n6 As Int16, ByVal colorType As String) As Boolean
        Dim c1 As Short = 0
        Dim c2 As Short = 0
        Dim c3 As Short = 0

        Select Case n1
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 += 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 += 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 += 1
        End Select
        Select Case n2
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 += 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 += 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 += 1
        End Select
        Select Case n3
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 += 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 += 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 += 1
        End Select
        Select Case n4
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 += 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 += 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 += 1
        End Select
        Select Case n5
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 += 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 += 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 += 1
        End Select
        Select Case n6
            Case 1, 2, 7, 8, 12, 13, 18, 19, 23, 24, 29, 30, 34, 35, 40, 45, 46
                c1 += 1
            Case 3, 4, 9, 10, 14, 15, 20, 25, 26, 31, 36, 37, 41, 42, 47, 48
                c2 += 1
            Case 5, 6, 11, 16, 17, 21, 22, 27, 28, 32, 33, 38, 39, 43, 44, 49
                c3 += 1
        End Select
        Select Case colorType
            Case "ALL"
                ' Rejects the combination when any single group holds at least filterValue
                ' numbers. For 1,2,7,3,5,6, "3" fails because c1 is 3. Only levels "3" to "6" are
                ' tested here, so "1" and "2" always pass under ALL. "= 6" behaves the same as ">=
                ' 6", since no count can exceed 6.
                If (filterValue = "6" And (c1 = 6 Or c2 = 6 Or c3 = 6)) Or _
                    (filterValue = "5" And (c1 >= 5 Or c2 >= 5 Or c3 >= 5)) Or _
                    (filterValue = "4" And (c1 >= 4 Or c2 >= 4 Or c3 >= 4)) Or _
                    (filterValue = "3" And (c1 >= 3 Or c2 >= 3 Or c3 >= 3)) Then
                    checkfilterColor = False
                Else
                    checkfilterColor = True
                End If
            ' RED uses the first group's count. Levels "1" to "6" each reject when c1 reaches that
            ' level, so "1" rejects any combination containing a first-group number.
            Case "RED"
                If (filterValue = "6" And c1 = 6) Or _
                    (filterValue = "5" And c1 >= 5) Or _
                    (filterValue = "4" And c1 >= 4) Or _
                    (filterValue = "3" And c1 >= 3) Or _
                    (filterValue = "2" And c1 >= 2) Or _
                    (filterValue = "1" And c1 >= 1) Then
                    checkfilterColor = False
                Else
                    checkfilterColor = True
                End If
            ' GREEN uses c3, the third list. For 1,2,7,3,5,6, level "2" rejects because c3 is 2.
            Case "GREEN"
                If (filterValue = "6" And c3 = 6) Or _
                    (filterValue = "5" And c3 >= 5) Or _
                    (filterValue = "4" And c3 >= 4) Or _
                    (filterValue = "3" And c3 >= 3) Or _
                    (filterValue = "2" And c3 >= 2) Or _
                    (filterValue = "1" And c3 >= 1) Then
                    checkfilterColor = False
                Else
                    checkfilterColor = True
                End If
            ' BLUE uses c2, the second list. For 1,2,7,3,5,6, level "2" passes because c2 is only
            ' 1.
            Case "BLUE"
                If (filterValue = "6" And c2 = 6) Or _
                    (filterValue = "5" And c2 >= 5) Or _
                    (filterValue = "4" And c2 >= 4) Or _
                    (filterValue = "3" And c2 >= 3) Or _
                    (filterValue = "2" And c2 >= 2) Or _
                    (filterValue = "1" And c2 >= 1) Then
                    checkfilterColor = False
                Else
                    checkfilterColor = True
                End If
        End Select
    End Function
End Class
