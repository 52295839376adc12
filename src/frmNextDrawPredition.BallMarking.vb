' Lets the user mark or unmark predicted balls on the prediction form and refreshes the analysis
' output. analysisButtonClick turns a row index into a ball number taken from one of two
' probability tables. While the first analysis checkbox is ticked, it records that number as
' selected or deselected in BallsArray, depending on the picture's current border style. Both
' result printers then run at the end of every click, so the printed analysis is rebuilt from
' BallsArray as it stands after the update. cmdExit_Click closes the form.
Partial Public Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' n is a row index into the chosen probability table, not the ball number itself; column 0 of
    ''' that row holds the ball number. type must match "Normal" or "Special" exactly, including
    ''' case. The method only reads img.BorderStyle and never changes it, so whatever toggles the
    ''' border must do so in step with these calls.
    ''' </summary>
    Private Sub analysisButtonClick(ByRef img As PictureBox, ByVal n As Short, ByVal type As String)
        ' A Byte starts at 0, so a type string other than the two recognised ones leaves value at
        ' 0. No case below matches 0, so BallsArray stays unchanged and only the reprint happens.
        Dim value As Byte
        If type = "Normal" Then
            ' CByte rounds a fractional value to the nearest integer, with halves going to even,
            ' so 12.5 becomes 12. A value below 0 or above 255 raises an OverflowException before
            ' anything is marked.
            value = CByte(probabilityArray(n, 0)) 'get ball value
        ElseIf type = "Special" Then
            ' This is the same lookup as the normal branch, against the special-ball table. Row n
            ' of this table can hold a different ball number from row n of the normal table.
            value = CByte(probabilitySpecialArray(n, 0)) 'get ball value
        End If
        ' When the checkbox is clear, the marking is skipped entirely, but the two print calls at
        ' the end still run.
        If chkAnalysis1.Checked = True Then
            ' The border style acts as the picture's selected state. None means not yet marked, so
            ' this branch sets the entry to True. A FixedSingle border matches neither branch and
            ' changes nothing.
            If img.BorderStyle = BorderStyle.None Then
                'mark Normal ball
                Select Case value
                    ' Each case writes the element whose index equals value, so the net effect is
                    ' BallsArray(value) = True, limited to 1 through 49. For example, a table
                    ' entry of 7 sets BallsArray(7) and nothing else. Values of 0 or from 50 to
                    ' 255 match no case and are ignored.
                    Case 1
                        BallsArray(1) = True
                    Case 2
                        BallsArray(2) = True
                    Case 3
                        BallsArray(3) = True
                    Case 4
                        BallsArray(4) = True
                    Case 5
                        BallsArray(5) = True
                    Case 6
                        BallsArray(6) = True
                    Case 7
                        BallsArray(7) = True
                    Case 8
                        BallsArray(8) = True
                    Case 9
                        BallsArray(9) = True
                    Case 10
                        BallsArray(10) = True
                    Case 11
                        BallsArray(11) = True
                    Case 12
                        BallsArray(12) = True
                    Case 13
                        BallsArray(13) = True
                    Case 14
                        BallsArray(14) = True
                    Case 15
                        BallsArray(15) = True
                    Case 16
                        BallsArray(16) = True
                    Case 17
                        BallsArray(17) = True
                    Case 18
                        BallsArray(18) = True
                    Case 19
                        BallsArray(19) = True
                    Case 20
                        BallsArray(20) = True
                    Case 21
                        BallsArray(21) = True
                    Case 22
                        BallsArray(22) = True
                    Case 23
                        BallsArray(23) = True
                    Case 24
                        BallsArray(24) = True
                    Case 25
                        BallsArray(25) = True
                    Case 26
                        BallsArray(26) = True
                    Case 27
                        BallsArray(27) = True
                    Case 28
                        BallsArray(28) = True
                    Case 29
                        BallsArray(29) = True
                    Case 30
                        BallsArray(30) = True
                    Case 31
                        BallsArray(31) = True
                    Case 32
                        BallsArray(32) = True
                    Case 33
                        BallsArray(33) = True
                    Case 34
                        BallsArray(34) = True
                    Case 35
                        BallsArray(35) = True
                    Case 36
                        BallsArray(36) = True
                    Case 37
                        BallsArray(37) = True
                    Case 38
                        BallsArray(38) = True
                    Case 39
                        BallsArray(39) = True
                    Case 40
                        BallsArray(40) = True
                    Case 41
                        BallsArray(41) = True
                    Case 42
                        BallsArray(42) = True
                    Case 43
                        BallsArray(43) = True
                    Case 44
                        BallsArray(44) = True
                    Case 45
                        BallsArray(45) = True
                    Case 46
                        BallsArray(46) = True
                    Case 47
                        BallsArray(47) = True
                    Case 48
                        BallsArray(48) = True
                    Case 49
                        BallsArray(49) = True
                End Select
            ElseIf img.BorderStyle = BorderStyle.Fixed3D Then
                ' Fixed3D marks a ball that is already selected, so this branch clears the same
                ' index range, 1 through 49. Out-of-range values fall to Case Else and leave the
                ' array untouched.
                Select Case value
                    Case 1
                        BallsArray(1) = False
                    Case 2
                        BallsArray(2) = False
                    Case 3
                        BallsArray(3) = False
                    Case 4
                        BallsArray(4) = False
                    Case 5
                        BallsArray(5) = False
                    Case 6
                        BallsArray(6) = False
                    Case 7
                        BallsArray(7) = False
                    Case 8
                        BallsArray(8) = False
                    Case 9
                        BallsArray(9) = False
                    Case 10
                        BallsArray(10) = False
                    Case 11
                        BallsArray(11) = False
                    Case 12
                        BallsArray(12) = False
                    Case 13
                        BallsArray(13) = False
                    Case 14
                        BallsArray(14) = False
                    Case 15
                        BallsArray(15) = False
                    Case 16
                        BallsArray(16) = False
                    Case 17
                        BallsArray(17) = False
                    Case 18
                        BallsArray(18) = False
                    Case 19
                        BallsArray(19) = False
                    Case 20
                        BallsArray(20) = False
                    Case 21
                        BallsArray(21) = False
                    Case 22
                        BallsArray(22) = False
                    Case 23
                        BallsArray(23) = False
                    Case 24
                        BallsArray(24) = False
                    Case 25
                        BallsArray(25) = False
                    Case 26
                        BallsArray(26) = False
                    Case 27
                        BallsArray(27) = False
                    Case 28
                        BallsArray(28) = False
                    Case 29
                        BallsArray(29) = False
                    Case 30
                        BallsArray(30) = False
                    Case 31
                        BallsArray(31) = False
                    Case 32
                        BallsArray(32) = False
                    Case 33
                        BallsArray(33) = False
                    Case 34
                        BallsArray(34) = False
                    Case 35
                        BallsArray(35) = False
                    Case 36
                        BallsArray(36) = False
                    Case 37
                        BallsArray(37) = False
                    Case 38
                        BallsArray(38) = False
                    Case 39
                        BallsArray(39) = False
                    Case 40
                        BallsArray(40) = False
                    Case 41
                        BallsArray(41) = False
                    Case 42
                        BallsArray(42) = False
                    Case 43
                        BallsArray(43) = False
                    Case 44
                        BallsArray(44) = False
                    Case 45
                        BallsArray(45) = False
                    Case 46
                        BallsArray(46) = False
                    Case 47
                        BallsArray(47) = False
                    Case 48
                        BallsArray(48) = False
                    Case 49
                        BallsArray(49) = False
                    Case Else
                End Select
            End If
        End If
        ' Both printers run whichever type was clicked, so a click on a special ball also
        ' regenerates the normal-ball output, and the reverse.
        printAnalysisResult()
        printAnalysisSpecialResult()
    End Sub

    ''' <summary>
    ''' Closing the form ends this window only. Any data held in BallsArray or the probability
    ''' tables goes with it unless it was saved elsewhere.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
