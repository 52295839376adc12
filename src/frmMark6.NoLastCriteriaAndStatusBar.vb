' Decides whether the optCompGenNoLast option may be enabled, reacts to changes in the colour
' combos, and resets the progress bar with its timing fields. criteriaNoLastButton flags every
' ball in rows 1 to nudCompGenNoLast of lastDrawArray and counts the flagged balls per colour
' through checkBallColor. It then checks the red, green, blue and total combo values against those
' counts, using the rule chosen by nudLast. Once all three colour combos hold text, the three
' SelectedIndexChanged handlers rerun that check and then call comboChangetotal. The Enter
' handlers refill a colour combo through comboModify, deriving its lower argument from the other
' two colours. initStatusBar and resetStatusBar share the progress bar with the fields startTime,
' lastCalculateSec, lastCount and time.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets optCompGenNoLast.Enabled from the current combo values and nudLast. A colour combo
    ''' showing 隨機 is never checked on its own, while each fixed colour must fit the recent count
    ''' for that colour.
    ''' </summary>
    Private Sub criteriaNoLastButton()

        ' One flag per ball number. Indices 0 to 50 exist but only 1 to 49 are read below. A ball
        ' drawn in several recent rows is flagged once, so the counts are of distinct balls.
        Dim LastBall(50) As Boolean
        Dim ii, jj As Byte
        Dim rCount, gCount, bCount, lthree As Byte
        rCount = 0
        gCount = 0
        bCount = 0
        lThree = 0

        ' If nudCompGenNoLast is 0 the loop body never runs, so all counts and lThree stay 0.
        For ii = 1 To CByte(nudCompGenNoLast.Value)
            For jj = 1 To 7
                ' Each lastDrawArray value is used directly as an index, so it must lie between 0
                ' and 50 or the assignment throws.
                LastBall(lastDrawArray(ii, jj)) = True
            Next jj
        Next ii

        ' Flags at index 0 and 50 are never counted.
        For ii = 1 To 49
            If LastBall(ii) Then
                ' The result is matched against exactly "Red", "Green" and "Blue". Any other
                ' string leaves the ball out of every count and therefore out of lThree.
                Select Case checkBallColor(ii)
                    Case "Red"
                        rCount += 1
                    Case "Green"
                        gCount += 1
                    Case "Blue"
                        bCount += 1
                End Select
            End If
        Next ii

        ' For example, one row holding 3 red, 2 green and 2 blue balls gives rCount 3, gCount 2,
        ' bCount 2 and lThree 7.
        lThree = rCount + gCount + bCount

        ' The eight branches below cover every mix of random and fixed colour combos. In modes 1
        ' and 2, a random colour enters the total's bound as its recent count and a fixed colour
        ' as its chosen value.
        If cboRed.Text.Equals("隨機") And cboBlue.Text.Equals("隨機") And cboGreen.Text.Equals("隨機") Then
            ' With all colours random, a random total always enables the option, whatever nudLast
            ' holds.
            If cboTotal.Text = "隨機" Then
                optCompGenNoLast.Enabled = True
            ElseIf (nudLast.Value = 0) And (CByte(cboTotal.Text) <= 49 - lThree) Then
                optCompGenNoLast.Enabled = True
            ElseIf (nudLast.Value = 1) And (CByte(cboTotal.Text) >= lThree) Then
                optCompGenNoLast.Enabled = True
            ElseIf (nudLast.Value = 2) And (CByte(cboTotal.Text) <= lThree) Then
                optCompGenNoLast.Enabled = True
            Else
                optCompGenNoLast.Enabled = False
            End If

        ElseIf cboRed.Text.Equals("隨機") And cboBlue.Text.Equals("隨機") And cboGreen.Text.Equals("隨機") = False Then
            If nudLast.Value = 0 Then
                ' The 16 matches the third argument cboGreen_enter passes to comboModify. With
                ' gCount 2, a green value up to 14 passes.
                If CByte(cboGreen.SelectedItem) <= 16 - gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= 49 - lThree Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If

                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 1 Then
                If CByte(cboGreen.SelectedItem) >= gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) >= rCount + CByte(cboGreen.SelectedItem) + bCount Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 2 Then
                ' Mode 2 reverses every mode 1 comparison: green at most gCount, and the total at
                ' most the same mixed sum.
                If CByte(cboGreen.SelectedItem) <= gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= rCount + CByte(cboGreen.SelectedItem) + bCount Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If
            End If

        ElseIf cboRed.Text.Equals("隨機") = False And cboBlue.Text.Equals("隨機") And cboGreen.Text.Equals("隨機") Then
            If nudLast.Value = 0 Then
                If CByte(cboRed.SelectedItem) <= 17 - rCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= 49 - lThree Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If

                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 1 Then
                If CByte(cboRed.SelectedItem) >= rCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) >= CByte(cboRed.SelectedItem) + gCount + bCount Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 2 Then
                If CByte(cboRed.SelectedItem) <= rCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= CByte(cboRed.SelectedItem) + gCount + bCount Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If
            End If

        ElseIf cboRed.Text.Equals("隨機") And cboBlue.Text.Equals("隨機") = False And cboGreen.Text.Equals("隨機") Then
            If nudLast.Value = 0 Then
                If CByte(cboBlue.SelectedItem) <= 16 - bCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= 49 - lThree Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If

                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 1 Then
                If CByte(cboBlue.SelectedItem) >= bCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) >= rCount + gCount + CByte(cboBlue.SelectedItem) Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 2 Then
                If CByte(cboBlue.SelectedItem) <= bCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= rCount + gCount + CByte(cboBlue.SelectedItem) Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If
            End If

        ElseIf cboRed.Text.Equals("隨機") And cboBlue.Text.Equals("隨機") = False And cboGreen.Text.Equals("隨機") = False Then
            If nudLast.Value = 0 Then
                ' VB's And does not short-circuit, so both CByte conversions always run. A
                ' selection that cannot convert to Byte throws here.
                If CByte(cboBlue.SelectedItem) <= 16 - bCount And CByte(cboGreen.SelectedItem) <= 16 - gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= 49 - lThree Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If

                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 1 Then
                If CByte(cboBlue.SelectedItem) >= bCount And CByte(cboGreen.SelectedItem) >= gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) >= rCount + CByte(cboGreen.SelectedItem) + CByte(cboBlue.SelectedItem) Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 2 Then
                If CByte(cboBlue.SelectedItem) <= bCount And CByte(cboGreen.SelectedItem) <= gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= rCount + CByte(cboGreen.SelectedItem) + CByte(cboBlue.SelectedItem) Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If
            End If

        ElseIf cboRed.Text.Equals("隨機") = False And cboBlue.Text.Equals("隨機") And cboGreen.Text.Equals("隨機") = False Then
            If nudLast.Value = 0 Then
                If CByte(cboRed.SelectedItem) <= 17 - rCount And CByte(cboGreen.SelectedItem) <= 16 - gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= 49 - lThree Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If

                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 1 Then
                If CByte(cboRed.SelectedItem) >= rCount And CByte(cboGreen.SelectedItem) >= gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) >= CByte(cboRed.SelectedItem) + CByte(cboGreen.SelectedItem) + bCount Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 2 Then
                If CByte(cboRed.SelectedItem) <= rCount And CByte(cboGreen.SelectedItem) <= gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= CByte(cboRed.SelectedItem) + CByte(cboGreen.SelectedItem) + bCount Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If
            End If

        ElseIf cboRed.Text.Equals("隨機") = False And cboBlue.Text.Equals("隨機") = False And cboGreen.Text.Equals("隨機") Then
            If nudLast.Value = 0 Then
                If CByte(cboRed.SelectedItem) <= 17 - rCount And CByte(cboBlue.SelectedItem) <= 16 - bCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= 49 - lThree Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If

                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 1 Then
                If CByte(cboRed.SelectedItem) >= rCount And CByte(cboBlue.SelectedItem) >= bCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) >= CByte(cboRed.SelectedItem) + gCount + CByte(cboBlue.SelectedItem) Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 2 Then
                If CByte(cboRed.SelectedItem) <= rCount And CByte(cboBlue.SelectedItem) <= bCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= CByte(cboRed.SelectedItem) + gCount + CByte(cboBlue.SelectedItem) Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If
            End If

        ElseIf cboRed.Text.Equals("隨機") = False And cboBlue.Text.Equals("隨機") = False And cboGreen.Text.Equals("隨機") = False Then
            If nudLast.Value = 0 Then
                If CByte(cboRed.SelectedItem) <= 17 - rCount And CByte(cboBlue.SelectedItem) <= 16 - bCount And CByte(cboGreen.SelectedItem) <= 16 - gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= 49 - lThree Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If

                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 1 Then
                If CByte(cboRed.SelectedItem) >= rCount And CByte(cboBlue.SelectedItem) >= bCount And CByte(cboGreen.SelectedItem) >= gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) >= CByte(cboRed.SelectedItem) + CByte(cboGreen.SelectedItem) + CByte(cboBlue.SelectedItem) Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If

            ElseIf nudLast.Value = 2 Then
                If CByte(cboRed.SelectedItem) <= rCount And CByte(cboBlue.SelectedItem) <= bCount And CByte(cboGreen.SelectedItem) <= gCount Then
                    If cboTotal.Text = "隨機" Then
                        optCompGenNoLast.Enabled = True
                    ElseIf CByte(cboTotal.Text) <= CByte(cboRed.SelectedItem) + CByte(cboGreen.SelectedItem) + CByte(cboBlue.SelectedItem) Then
                        optCompGenNoLast.Enabled = True
                    Else
                        optCompGenNoLast.Enabled = False
                    End If
                Else
                    optCompGenNoLast.Enabled = False
                End If
            End If
        End If

    End Sub

#Region "Change Combo Content Randomly"

    ''' <summary>
    ''' Runs the option check before comboChangetotal, and does nothing while any colour combo text
    ''' is still empty.
    ''' </summary>
    Private Sub cboRed_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRed.SelectedIndexChanged
        If cboRed.Text.Equals("") = False And cboGreen.Text.Equals("") = False And cboBlue.Text.Equals("") = False Then
            criteriaNoLastButton()
            comboChangetotal()
        End If
    End Sub

    Private Sub cboGreen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGreen.SelectedIndexChanged
        If cboRed.Text.Equals("") = False And cboGreen.Text.Equals("") = False And cboBlue.Text.Equals("") = False Then
            criteriaNoLastButton()
            comboChangetotal()
        End If
    End Sub

    Private Sub cboBlue_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBlue.SelectedIndexChanged
        If cboRed.Text.Equals("") = False And cboGreen.Text.Equals("") = False And cboBlue.Text.Equals("") = False Then
            criteriaNoLastButton()
            comboChangetotal()
        End If
    End Sub


    ''' <summary>
    ''' When green and blue both hold numbers summing below 6, comboModify gets 6 minus that sum as
    ''' its second argument; green 2 and blue 1 give 3. In every other case it gets 0. The 17
    ''' matches red's cap in criteriaNoLastButton.
    ''' </summary>
    Private Sub cboRed_enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRed.Enter
        If cboGreen.Text.Equals("隨機") = False And cboBlue.Text.Equals("隨機") = False Then
            If (CShort(cboGreen.SelectedItem) + CShort(cboBlue.SelectedItem)) < 6 Then
                comboModify(cboRed, 6 - (CShort(cboBlue.SelectedItem) + CShort(cboGreen.SelectedItem)), 17, True)
            Else
                comboModify(cboRed, 0, 17, True)
            End If
        Else
            comboModify(cboRed, 0, 17, True)
        End If
    End Sub

    ''' <summary>
    ''' Same scheme for green, with 16 as the third argument. Red 4 and blue 1 give 1.
    ''' </summary>
    Private Sub cboGreen_enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGreen.Enter
        If cboRed.Text.Equals("隨機") = False And cboBlue.Text.Equals("隨機") = False Then
            If (CShort(cboRed.SelectedItem) + CShort(cboBlue.SelectedItem)) < 6 Then
                comboModify(cboGreen, 6 - (CShort(cboRed.SelectedItem) + CShort(cboBlue.SelectedItem)), 16, True)
            Else
                comboModify(cboGreen, 0, 16, True)
            End If
        Else
            comboModify(cboGreen, 0, 16, True)
        End If
    End Sub

    ''' <summary>
    ''' Same scheme for blue. Red 0 and green 0 give the full 6.
    ''' </summary>
    Private Sub cboBlue_enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBlue.Enter
        If cboRed.Text.Equals("隨機") = False And cboGreen.Text.Equals("隨機") = False Then
            If (CShort(cboRed.SelectedItem) + CShort(cboGreen.SelectedItem)) < 6 Then
                comboModify(cboBlue, 6 - (CShort(cboRed.SelectedItem) + CShort(cboGreen.SelectedItem)), 16, True)
            Else
                comboModify(cboBlue, 0, 16, True)
            End If
        Else
            comboModify(cboBlue, 0, 16, True)
        End If
    End Sub

#End Region
    ''' <summary>
    ''' Sets the bar range to 0 through 100 and zeroes lastCount and time. With resetTime False, the
    ''' earlier startTime survives.
    ''' </summary>
    Private Sub initStatusBar(ByVal resetTime As Boolean)
        If resetTime Then
            startTime = DateTime.Now
        End If
        ProgressBar.Minimum = 0
        ProgressBar.Maximum = 100
        ' Stores only the seconds field of the clock, from 0 to 59, not a full timestamp.
        lastCalculateSec = DateTime.Now.Second
        lastCount = 0
        time = 0
    End Sub

    ''' <summary>
    ''' Clears the bar value and label text without touching the range or the timing fields set by
    ''' initStatusBar.
    ''' </summary>
    Private Sub resetStatusBar()
        ProgressBar.Value = 0
        lblProgress.Text = ""
    End Sub
End Class
