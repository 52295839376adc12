' Starts up the main form and checks a hand-typed draw result. On load, frmMark6_Load requires an
' administrator account and refuses a second instance or a year past a fixed limit; otherwise it
' shows the loading form and starts tmrNews. initialProgram then creates the program's key under
' HKLM\Software, fills the year buttons and year combo boxes, loads and prints the current year's
' results, and applies the saved sum setting. Seven result boxes share two validators:
' numberCheckInput runs on every change and enables cmdCheck once all seven hold numbers from 1 to
' 49, while numberCheckInputLeave rejects a number already typed in another box. errorOK clears
' the box it reports on, so through TextChanged it re-enters numberCheckInput, which then disables
' the button.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

    Public Sub getProgramPath()
        ' StartupPath is the executable's folder, whatever the working directory at launch.
        programPath = System.Windows.Forms.Application.StartupPath & "\"
    End Sub
    Public Sub initialNud() 'initial all NumericUpDown
        ' The year is raised to at least 2009, so the upper limits below never fall under that
        ' floor.
        Dim thisYear As Int16 = Date.Today.Year
        If thisYear < 2009 Then thisYear = 2009
        ' Maximum is set before Value because a NumericUpDown throws when Value lies outside
        ' Minimum..Maximum. Setting Value first could exceed the designer's old maximum.
        nudCountTotal.Maximum = thisYear
        nudCountTotal.Value = thisYear
        nudPassYear.Maximum = thisYear
        nudPassYear.Value = thisYear
        nudPassWeekdayYear.Maximum = thisYear
        nudPassWeekdayYear.Value = thisYear
        ' The upper limit of this control follows the number of draws that totalNumberOfDraws
        ' reports for "1_36".
        nudLastSomething.Maximum = totalNumberOfDraws("1_36")
        nudLastSomething.Value = 1
    End Sub
    Public Sub initialProgram()
        Dim myRegkey As Microsoft.Win32.RegistryKey

        Dim n As Short
        Dim i As Short
        myRegkey = Microsoft.Win32.Registry.LocalMachine 'is computer
        ' Writing under HKLM needs the administrator rights that frmMark6_Load demands before
        ' startup goes on. CreateSubKey opens the key if it already exists, so repeated starts are
        ' harmless.
        myRegkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True) 'Software
        myRegkey.CreateSubKey("SmartMark6").Close() 'SmartMark6
        myRegkey.Close()

        ' The key is reopened by its full path after the parent handle is closed.
        myRegkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True) 'SmartMark6



        Dim today As Int16 = Date.Today.Year
        ' Because the year is raised to at least 2024, every check from 2015 through 2024 below
        ' always passes. Those buttons are therefore always visible, and later ones appear only
        ' once the clock reaches their year.
        If today < 2024 Then today = 2024
        If today >= 2015 Then
            cmd2015.Visible = True
            cmdPass2015.Visible = True
        End If
        If today >= 2016 Then
            cmd2016.Visible = True
            cmdPass2016.Visible = True
        End If
        If today >= 2017 Then
            cmd2017.Visible = True
            cmdPass2017.Visible = True
        End If
        If today >= 2018 Then
            cmd2018.Visible = True
            cmdPass2018.Visible = True
        End If
        If today >= 2019 Then
            cmd2019.Visible = True
            cmdPass2019.Visible = True
        End If
        If today >= 2020 Then
            cmd2020.Visible = True
            cmdPass2020.Visible = True
        End If
        If today >= 2021 Then
            cmd2021.Visible = True
            cmdPass2021.Visible = True
        End If
        If today >= 2022 Then
            cmd2022.Visible = True
            cmdPass2022.Visible = True
        End If
        If today >= 2023 Then
            cmd2023.Visible = True
            cmdPass2023.Visible = True
        End If
        If today >= 2024 Then
            cmd2024.Visible = True
            cmdPass2024.Visible = True
        End If
        If today >= 2025 Then
            cmd2025.Visible = True
            cmdPass2025.Visible = True
        End If
        If today >= 2026 Then
            cmd2026.Visible = True
            cmdPass2026.Visible = True
        End If
        If today >= 2027 Then
            cmd2027.Visible = True
            cmdPass2027.Visible = True
        End If
        If today >= 2028 Then
            cmd2028.Visible = True
            cmdPass2028.Visible = True
        End If
        If today >= 2029 Then
            cmd2029.Visible = True
            cmdPass2029.Visible = True
        End If
        If today >= 2030 Then
            cmd2030.Visible = True
            cmdPass2030.Visible = True
        End If
        If today >= 2031 Then
            cmd2031.Visible = True
            cmdPass2031.Visible = True
        End If
        If today >= 2032 Then
            cmd2032.Visible = True
            cmdPass2032.Visible = True
        End If
        If today >= 2033 Then
            cmd2033.Visible = True
            cmdPass2033.Visible = True
        End If
        If today >= 2034 Then
            cmd2034.Visible = True
            cmdPass2034.Visible = True
        End If
        If today >= 2035 Then
            cmd2035.Visible = True
            cmdPass2035.Visible = True
        End If
        If today >= 2036 Then
            cmd2036.Visible = True
            cmdPass2036.Visible = True
        End If
        If today >= 2037 Then
            cmd2037.Visible = True
            cmdPass2037.Visible = True
        End If
        If today >= 2038 Then
            cmd2038.Visible = True
            cmdPass2038.Visible = True
        End If
        If today >= 2039 Then
            cmd2039.Visible = True
            cmdPass2039.Visible = True
        End If
        If today >= 2040 Then
            cmd2040.Visible = True
            cmdPass2040.Visible = True
        End If


        ' Inserting at index 1 keeps whatever item already sits at index 0 first. Each new year
        ' lands above the previous one, giving [item0, this year, ..., 2010]. Insert(1, ...)
        ' throws if the list is empty, so the combo must already hold one item.
        For i = 2010 To today
            cboCheckYear.Items.Insert(1, i & "年")
        Next
        cboStartYear.Items.Clear()
        ' Inserting at 0 leaves the list newest first, so the last index holds 1976.
        For i = 1976 To today
            cboStartYear.Items.Insert(0, i & "年")
        Next
        cboStartYear.SelectedIndex = cboStartYear.Items.Count - 1
        cboEndYear.Items.Clear()
        ' The first four characters of the selected entry are the year digits; "1976年" gives 1976.
        ' The end-year list therefore spans 1976 to this year, newest first.
        Dim startIndex As Int16 = cboStartYear.Text.Substring(0, 4)
        For n = startIndex To today
            cboEndYear.Items.Insert(0, n & "年")
        Next
        cboEndYear.SelectedIndex = 0
        ' The date and result arrays must be loaded before printPassResult prints the current year
        ' into rtbPassResult.
        loadPassDate(today, ResultPassDateArray)
        loadpass(today, ResultPassArray, numberDraw, "SORT")
        printPassResult(today, 0, rtbPassResult)
        optSortNumber.Checked = True
        ' printPassResult closed its own handle to this key, which under Mono empties this one.
        myRegkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

        ' A missing value (default "None") counts the same as "6". Six distinct numbers from 1 to
        ' 49 sum from 1+...+6 = 21 to 44+...+49 = 279, and seven sum from 28 to 43+...+49 = 322.
        ' Each range is split into small and large halves on the labels.
        If myRegkey.GetValue("sum", "None") = "None" Or myRegkey.GetValue("sum", "None") = "6" Then 'by myself or no key
            lblSmall.Text = "21至150"
            lblLarge.Text = "151至279"
            optSum6.Checked = True
        Else
            lblSmall.Text = "28至174"
            lblLarge.Text = "175至322"
            optSum7.Checked = True
        End If
        myRegkey.Close()
        cboCheckYear.SelectedIndex = 0
        cboCheckDraw.SelectedIndex = 0
        cboRed.SelectedIndex = 0
        cboGreen.SelectedIndex = 0
        cboBlue.SelectedIndex = 0
        cboTotal.SelectedIndex = 0
        hidePageButton()
        hideCheckPageButton()
    End Sub

    Private Sub frmMark6_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim loading As New frmLoading
        loading.Instance(Me)
        ' The registry writes in initialProgram need this role. Without it, End stops the whole
        ' process rather than just closing the form.
        If My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) = True Then
            If PrevInstance() = True Then
                MsgBox("已經有一個 亞米路聰明組合 正在執行中!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
                Me.Close()
            ElseIf Date.Today.Year > 2026 Then
                MsgBox("這個程式已過期! 請到 亞米路聰明組合 主頁, 下載最新版本!" & vbNewLine & _
                        "http://www.lotterytool.example", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "程式已過期")
                End
            Else
                loading.Show()
                tmrNews.Enabled = True
            End If
        Else
            MsgBox("請以管理員身份運行 亞米路聰明組合!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "提示")
            End
        End If
    End Sub
    ''' <summary>
    ''' Regex.Escape makes CompareString match literally, so "." counts only dots. Matches do not
    ''' overlap, so "aa" found in "aaa" gives 1. A null source returns 0.
    ''' </summary>
    Private Function CountInString(ByVal SourceString As String, ByVal CompareString As String) As Integer
        If SourceString Is Nothing Then
            Return 0
        Else
            Dim RE As New System.Text.RegularExpressions.Regex(System.Text.RegularExpressions.Regex.Escape(CompareString))
            Dim Matches As System.Text.RegularExpressions.MatchCollection = RE.Matches(SourceString)
            Return Matches.Count
        End If
    End Function
    ''' <summary>
    ''' Clearing TB raises TextChanged. For a result box that re-runs numberCheckInput with empty
    ''' text, which disables the check button and refocuses the box.
    ''' </summary>
    Public Sub errorOK(ByRef TB As TextBox, ByRef s1 As String, ByRef s2 As String)
        MsgBox(s1, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, s2)
        TB.Text = ""
    End Sub
    Private Sub numberCheckInputLeave(ByRef TB As TextBox, ByVal max As Integer, ByRef B As Button)
        If TB.Text <> "" Then
            ' A second character that is a space is cut off, so "7 " becomes "7" before the
            ' comparison. This assignment also fires TextChanged validation.
            If Mid(TB.Text, 2, 1) = " " Then
                TB.Text = Mid(TB.Text, 1, 1)
            End If
            ' TB is compared with the six other boxes. An empty box never matches, because TB is
            ' non-empty here. A duplicate such as "12" in two boxes is cleared only in the box
            ' being left.
            If TB.Name = "txtResult1" Then
                If txtResult1.Text = txtResult2.Text Or _
                    txtResult1.Text = txtResult3.Text Or _
                    txtResult1.Text = txtResult4.Text Or _
                    txtResult1.Text = txtResult5.Text Or _
                    txtResult1.Text = txtResult6.Text Or _
                    txtResult1.Text = txtResult7.Text Then
                    errorOK(TB, "數字 '" & TB.Text & "' 重複!", "提示")
                End If
            ElseIf TB.Name = "txtResult2" Then
                If txtResult2.Text = txtResult1.Text Or _
                    txtResult2.Text = txtResult3.Text Or _
                    txtResult2.Text = txtResult4.Text Or _
                    txtResult2.Text = txtResult5.Text Or _
                    txtResult2.Text = txtResult6.Text Or _
                    txtResult2.Text = txtResult7.Text Then
                    errorOK(TB, "數字 '" & TB.Text & "' 重複!", "提示")
                End If
            ElseIf TB.Name = "txtResult3" Then
                If txtResult3.Text = txtResult1.Text Or _
                    txtResult3.Text = txtResult2.Text Or _
                    txtResult3.Text = txtResult4.Text Or _
                    txtResult3.Text = txtResult5.Text Or _
                    txtResult3.Text = txtResult6.Text Or _
                    txtResult3.Text = txtResult7.Text Then
                    errorOK(TB, "數字 '" & TB.Text & "' 重複!", "提示")
                End If
            ElseIf TB.Name = "txtResult4" Then
                If txtResult4.Text = txtResult1.Text Or _
                    txtResult4.Text = txtResult2.Text Or _
                    txtResult4.Text = txtResult3.Text Or _
                    txtResult4.Text = txtResult5.Text Or _
                    txtResult4.Text = txtResult6.Text Or _
                    txtResult4.Text = txtResult7.Text Then
                    errorOK(TB, "數字 '" & TB.Text & "' 重複!", "提示")
                End If
            ElseIf TB.Name = "txtResult5" Then
                If txtResult5.Text = txtResult1.Text Or _
                    txtResult5.Text = txtResult2.Text Or _
                    txtResult5.Text = txtResult3.Text Or _
                    txtResult5.Text = txtResult4.Text Or _
                    txtResult5.Text = txtResult6.Text Or _
                    txtResult5.Text = txtResult7.Text Then
                    errorOK(TB, "數字 '" & TB.Text & "' 重複!", "提示")
                End If
            ElseIf TB.Name = "txtResult6" Then
                If txtResult6.Text = txtResult1.Text Or txtResult6.Text = txtResult2.Text Or _
                    txtResult6.Text = txtResult3.Text Or _
                    txtResult6.Text = txtResult4.Text Or _
                    txtResult6.Text = txtResult5.Text Or _
                    txtResult6.Text = txtResult7.Text Then
                    errorOK(TB, "數字 '" & TB.Text & "' 重複!", "提示")
                End If
            ElseIf TB.Name = "txtResult7" Then
                If txtResult7.Text = txtResult1.Text Or _
                    txtResult7.Text = txtResult2.Text Or _
                    txtResult7.Text = txtResult3.Text Or _
                    txtResult7.Text = txtResult4.Text Or _
                    txtResult7.Text = txtResult5.Text Or _
                         txtResult7.Text = txtResult6.Text Then
                    errorOK(TB, "數字 '" & TB.Text & "' 重複!", "提示")
                End If
            End If
        End If

    End Sub
    Private Sub numberCheckInput(ByRef TB As TextBox, ByVal max As Integer, ByRef B As Button)
        ' Any edit clears the shown prize result first, so a stale result never sits beside
        ' changed numbers.
        clearPrize()
        ' Tests are ordered so that the first failure wins. An empty box disables the button and
        ' keeps focus there.
        If TB.Text = "" Then
            B.Enabled = False
            TB.Focus()
        ElseIf Mid(TB.Text, 2, 1) = "+" Or Mid(TB.Text, 2, 1) = "-" Then
            errorOK(TB, "'" & TB.Text & "' 不是數字! 請輸入數字!", "提示")
        ElseIf Not IsNumeric(TB.Text) Then
            errorOK(TB, "'" & TB.Text & "' 不是數字! 請輸入數字!", "提示")
        ElseIf TB.Text > max Then
            errorOK(TB, "'" & TB.Text & "' 的數值太大!", "提示")
        ElseIf CDbl(TB.Text) < 1 Then
            errorOK(TB, "'" & TB.Text & "' 的數值太小!", "提示")
        ElseIf txtResult1.Text <> "" And txtResult2.Text <> "" And txtResult3.Text <> "" And _
            txtResult4.Text <> "" And txtResult5.Text <> "" And txtResult6.Text <> "" And _
            txtResult7.Text <> "" Then
            B.Enabled = True
        End If
    End Sub


    Private Sub txtResult1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult1.TextChanged
        ' All seven result boxes use the same upper bound of 49 and gate the same cmdCheck button.
        numberCheckInput(txtResult1, 49, cmdCheck)
    End Sub
    Private Sub txtResult2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult2.TextChanged
        numberCheckInput(txtResult2, 49, cmdCheck)
    End Sub
    Private Sub txtResult3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult3.TextChanged
        numberCheckInput(txtResult3, 49, cmdCheck)
    End Sub
    Private Sub txtResult4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult4.TextChanged
        numberCheckInput(txtResult4, 49, cmdCheck)
    End Sub
    Private Sub txtResult5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult5.TextChanged
        numberCheckInput(txtResult5, 49, cmdCheck)
    End Sub
    Private Sub txtResult6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult6.TextChanged
        numberCheckInput(txtResult6, 49, cmdCheck)
    End Sub
    Private Sub txtResult7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult7.TextChanged
        numberCheckInput(txtResult7, 49, cmdCheck)
    End Sub
    Private Sub txtResult1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult1.Leave
        ' The same limit and button are passed on leaving, so typing and leaving validate one set
        ' of inputs.
        numberCheckInputLeave(txtResult1, 49, cmdCheck)

    End Sub
    Private Sub txtResult2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult2.Leave
        numberCheckInputLeave(txtResult2, 49, cmdCheck)

    End Sub
    Private Sub txtResult3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult3.Leave
        numberCheckInputLeave(txtResult3, 49, cmdCheck)

    End Sub
    Private Sub txtResult4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult4.Leave
        numberCheckInputLeave(txtResult4, 49, cmdCheck)

    End Sub
    Private Sub txtResult5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult5.Leave
        numberCheckInputLeave(txtResult5, 49, cmdCheck)

    End Sub
    Private Sub txtResult6_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult6.Leave
        numberCheckInputLeave(txtResult6, 49, cmdCheck)

    End Sub
    Private Sub txtResult7_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResult7.Leave
        numberCheckInputLeave(txtResult7, 49, cmdCheck)

    End Sub
    Private Sub cmdCheckPeriod_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmdCheckPeriod.MouseEnter

        ' The hover state starts at count 1 for image slot 10, and tmrButton drives the animation
        ' from there.
        animationButtonCount = 1
        animationButtonSelect = 10
        tmrButton.Enabled = True
    End Sub
    Private Sub cmdCheckPeriod_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmdCheckPeriod.MouseLeave

        tmrButton.Enabled = False
        ' The timer is stopped before the image is reset to slot 10, so no later tick overwrites
        ' the resting image.
        cmdCheckPeriod.Image = ImageListButton24.Images(10)
    End Sub

    Private Sub cmdManyCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cmdManyCheck.Click

        ' The spinner value is passed as a whole number, with "MANY" selecting the checkPrize mode
        ' for this button.
        checkPrize(CInt(nudManyCheck.Value), "MANY")
    End Sub

End Class
