' Generates every Mark Six ticket for a banker-and-legs selection, where the banker numbers appear
' on every ticket and the remaining places are filled with every combination of the other selected
' balls. Nested loops, whose depth depends on the banker count, build each six-number candidate,
' sort it, pass it to checkfilterAll and store the accepted rows in ResultGenArray. Meanwhile the
' loops advance the status bar and add a page button per thousand rows. Afterwards the method
' counts the stored tickets, builds the heading text in titleResultGen and restores the controls.
' Unless generation was cancelled, it may then show a timing summary, depending on a registry
' value.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " 新增變數, 修改 for i = 1 to 49 變成 49 ..."

#End Region

    Sub genBankerResult()
        ' Both counters are reused. i is the next free result row. N first indexes num, then
        ' counts the candidates examined, then counts tickets, and finally serves as a loop index.
        Dim i, N As Long

        i = 1 : N = 1


        Dim x, y, z, a3 As Short
        Dim k As Long
        Dim b As Short
        Dim temp() As Byte
        Dim num() As Byte
        Dim PageCount As Short = 1
        ' num(0) holds the leg count and num(1..) holds the leg numbers; temp(1..6) holds one
        ' candidate ticket.
        ReDim num(49)
        ReDim temp(7)
        Dim TitleMark6, filter As String

        If chkFilter.Checked Then filter = "FILTER" Else filter = "FULL"

        ' The work runs only when more than six balls are selected and at least one banker is set;
        ' otherwise control falls straight through to clearing optBanker.
        If CByte(lblTotalBalls.Text) > 6 And BankerArray(0) > 0 Then

            If filter = "FILTER" Then
                readFilterRegistry()
                TitleMark6 = "膽拖過濾"
            Else
                resetFilterRegistryValue()
                TitleMark6 = "膽拖"
            End If

            hidePageButton()
            hideCheckPageButton()
            ' Every generation loop tests cancelGeneration, so setting it to True stops generation
            ' after the current candidate.
            cancelGeneration = False
            cmdCancel.Enabled = True : cmdPause.Enabled = True
            clearPrize()
            rtbText(rtbResult, "六合彩" & TitleMark6 & " 計算中!", Color.Black)
            tabMark6.Enabled = False

            ' The leg count is the selected total minus the bankers; for example, 10 balls with 2
            ' bankers gives 8 legs.
            num(0) = CByte(lblTotalBalls.Text) - BankerArray(0)
            ' Collects the selected balls that are not bankers into num(1..) in ascending order,
            ' so later loops can pick legs by increasing index.
            For i = 1 To 49
                If BallsArray(i) And i <> BankerArray(1) And i <> BankerArray(2) _
                And i <> BankerArray(3) And i <> BankerArray(4) And i <> BankerArray(5) Then
                    num(N) = i : N = N + 1
                End If
            Next i

            ' k is the number of candidates expected, choosing 6 minus the banker count from the
            ' legs; for example, 8 legs with 2 bankers gives nCr(8, 4) = 70. It is the status bar
            ' total.
            initStatusBar(True) : k = nCr(num(0), 6 - BankerArray(0))
            ' The array has one spare row beyond k, so the ticket count below always meets a zero
            ' row after the last stored ticket.
            ReDim ResultGenArray(k + 1, 7)
            i = 1 : N = 1
            x = 1
            ' Each nested level picks a leg at an index above the previous level's, so each leg
            ' set appears once. The level whose test equals the banker count builds the ticket,
            ' and the <= guards skip deeper levels. For example, with 3 bankers, x, y and z choose
            ' three legs and the a3 loop never runs.
            While x <= num(0) And Not cancelGeneration And BankerArray(0) <= 5
                y = x + 1
                ' With five bankers, only one leg is needed, so this outer level builds the ticket
                ' itself.
                If BankerArray(0) = 5 Then
                    temp(1) = num(x) : temp(2) = BankerArray(1) : temp(3) = BankerArray(2) : temp(4) = BankerArray(3) : temp(5) = BankerArray(4) : temp(6) = BankerArray(5)
                    ' Sorting happens before filtering and storage, so each stored row is in
                    ' ascending order.
                    sortArray(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6))

                    If checkfilterAll(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6)) Then
                        ResultGenArray(i, 1) = temp(1) : ResultGenArray(i, 2) = temp(2) : ResultGenArray(i, 3) = temp(3) : ResultGenArray(i, 4) = temp(4) : ResultGenArray(i, 5) = temp(5) : ResultGenArray(i, 6) = temp(6)

                        ' A new page begins when i reaches 1001, 2001 and so on; the final
                        ' PageCount is handed to generationEnd.
                        If i > 1000 And i Mod 1000 = 1 Then
                            PageCount = PageCount + 1
                            showPageButton(PageCount)
                        End If
                        i = i + 1
                    End If
                    ' N counts every examined candidate, accepted or not, so the progress can
                    ' reach k even when the filter rejects tickets.
                    updateStatusBar(TitleMark6 & " 計算中: ", N, k, "注")
                    N = N + 1
                End If

                While y <= num(0) And Not cancelGeneration And BankerArray(0) <= 4
                    z = y + 1

                    If BankerArray(0) = 4 Then
                        temp(1) = num(x) : temp(2) = num(y) : temp(3) = BankerArray(1) : temp(4) = BankerArray(2) : temp(5) = BankerArray(3) : temp(6) = BankerArray(4)
                        sortArray(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6))

                        If checkfilterAll(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6)) Then
                            ResultGenArray(i, 1) = temp(1) : ResultGenArray(i, 2) = temp(2) : ResultGenArray(i, 3) = temp(3) : ResultGenArray(i, 4) = temp(4) : ResultGenArray(i, 5) = temp(5) : ResultGenArray(i, 6) = temp(6)

                            If i > 1000 And i Mod 1000 = 1 Then
                                PageCount = PageCount + 1
                                showPageButton(PageCount)
                            End If
                            i = i + 1
                        End If
                        updateStatusBar(TitleMark6 & " 計算中: ", N, k, "注")
                        N = N + 1
                    End If

                    While z <= num(0) And Not cancelGeneration And BankerArray(0) <= 3
                        a3 = z + 1
                        If BankerArray(0) = 3 Then
                            temp(1) = num(x) : temp(2) = num(y) : temp(3) = num(z) : temp(4) = BankerArray(1) : temp(5) = BankerArray(2) : temp(6) = BankerArray(3)
                            sortArray(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6))

                            If checkfilterAll(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6)) Then
                                ResultGenArray(i, 1) = temp(1) : ResultGenArray(i, 2) = temp(2) : ResultGenArray(i, 3) = temp(3) : ResultGenArray(i, 4) = temp(4) : ResultGenArray(i, 5) = temp(5) : ResultGenArray(i, 6) = temp(6)

                                If i > 1000 And i Mod 1000 = 1 Then
                                    PageCount = PageCount + 1
                                    showPageButton(PageCount)
                                End If
                                i = i + 1
                            End If
                            updateStatusBar(TitleMark6 & " 計算中: ", N, k, "注")
                            N = N + 1
                        End If

                        While a3 <= num(0) And Not cancelGeneration And BankerArray(0) <= 2
                            b = a3 + 1
                            If BankerArray(0) = 2 Then
                                temp(1) = num(x) : temp(2) = num(y) : temp(3) = num(z) : temp(4) = num(a3) : temp(5) = BankerArray(1) : temp(6) = BankerArray(2)
                                sortArray(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6))

                                If checkfilterAll(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6)) Then
                                    ResultGenArray(i, 1) = temp(1) : ResultGenArray(i, 2) = temp(2) : ResultGenArray(i, 3) = temp(3) : ResultGenArray(i, 4) = temp(4) : ResultGenArray(i, 5) = temp(5) : ResultGenArray(i, 6) = temp(6)

                                    If i > 1000 And i Mod 1000 = 1 Then
                                        PageCount = PageCount + 1
                                        showPageButton(PageCount)
                                    End If
                                    i = i + 1
                                End If
                                updateStatusBar(TitleMark6 & " 計算中: ", N, k, "注")
                                N = N + 1
                            End If

                            ' With one banker, five legs are needed, so this innermost level
                            ' builds every ticket and advances b itself.
                            While b <= num(0) And Not cancelGeneration And BankerArray(0) = 1
                                temp(1) = num(x) : temp(2) = num(y) : temp(3) = num(z) : temp(4) = num(a3) : temp(5) = num(b) : temp(6) = BankerArray(1)
                                sortArray(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6))

                                If checkfilterAll(temp(1), temp(2), temp(3), temp(4), temp(5), temp(6)) Then
                                    ResultGenArray(i, 1) = temp(1) : ResultGenArray(i, 2) = temp(2) : ResultGenArray(i, 3) = temp(3) : ResultGenArray(i, 4) = temp(4) : ResultGenArray(i, 5) = temp(5) : ResultGenArray(i, 6) = temp(6)

                                    If i > 1000 And i Mod 1000 = 1 Then
                                        PageCount = PageCount + 1
                                        showPageButton(PageCount)
                                    End If
                                    i = i + 1
                                End If
                                updateStatusBar(TitleMark6 & " 計算中: ", N, k, "注")
                                N = N + 1
                                b = b + 1
                            End While
                            a3 = a3 + 1
                        End While
                        z = z + 1
                    End While
                    y = y + 1
                End While
                x = x + 1
            End While

            ' Counts tickets by scanning from row 1 until column 1 is zero; rows past the last
            ' stored ticket keep the zeros from the ReDim.
            N = 1 : TotalTickets = 0
            While ResultGenArray(N, 1) <> 0
                TotalTickets = TotalTickets + 1 : N = N + 1
            End While


            titleResultGen = "六合彩膽拖" & vbCrLf
            ' The heading starts with the banker count, then the banker numbers as two-digit
            ' values separated by commas, then the leg count.
            titleResultGen = titleResultGen & CStr(BankerArray(0)) & "膽["
            For N = 1 To BankerArray(0)
                titleResultGen = titleResultGen & Format(BankerArray(N), "00")
                If N < BankerArray(0) Then
                    titleResultGen = titleResultGen & ", "
                End If
            Next
            titleResultGen = titleResultGen & "]" & "拖" & CStr(num(0)) & "腳"

            If filter = "FILTER" Then
                titleResultGen = titleResultGen & " - "
                Call filterTitle()
            ElseIf filter = "FULL" Then
                titleResultGen = titleResultGen & " - 無過濾"
            End If
            titleResultGen = titleResultGen & vbCrLf & vbCrLf

            titleResultGen = titleResultGen & "選取號碼: " & lblTotalBalls.Text & "個" & vbCrLf
            ' Lists every selected ball from Result(1..total) as two-digit values separated by
            ' commas.
            For N = 1 To CByte(lblTotalBalls.Text)
                titleResultGen = titleResultGen & Format(Result(N), "00")
                If N < CByte(lblTotalBalls.Text) Then
                    titleResultGen = titleResultGen & ", "
                End If
            Next N

            ' The cost is TotalTickets times chargeForTicket, formatted with no decimals; for
            ' example, 70 tickets at 10 shows $700.
            titleResultGen = titleResultGen & vbCrLf & vbCrLf & "注數 : " & CStr(TotalTickets) & "注 ($" & FormatNumber(TotalTickets * chargeForTicket, 0, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault) & ")" & vbCrLf & vbCrLf & "計算結果:" & vbCrLf

            cmdPrintGen.Enabled = True
            cmdSave.Enabled = True
            cmdCancel.Enabled = False
            cmdPause.Enabled = False

            tabMark6.Enabled = True

            ' On cancel, the stored rows remain, but the heading gets a cancellation note first
            ' and saving is disabled.
            If cancelGeneration Then
                titleResultGen = "計算被取消了..." & vbCrLf & vbCrLf & titleResultGen
                optFull.Checked = False : cmdSave.Enabled = False
            End If

            resetStatusBar()
            generationEnd(PageCount)
            If Not cancelGeneration Then

                Dim regKey As Microsoft.Win32.RegistryKey
                Dim MiliSeconds As System.TimeSpan
                Dim strTitleSummary As String

                regKey = Registry.LocalMachine
                ' startTime minus now gives a negative span; Duration below takes its absolute
                ' value, and Substring(0, 8) keeps the hh:mm:ss part.
                MiliSeconds = startTime.Subtract(Date.Now)
                ' Makes sure a SmartMark6 key exists under HKLM SOFTWARE before it is opened for
                ' reading.
                regKey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
                regKey.CreateSubKey("SmartMark6").Close()
                regKey.Close()
                regKey = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

                ' A missing value reads as "None", so the summary box appears unless showsummary
                ' is exactly "n".
                If regKey.GetValue("showsummary", "None") <> "n" Then
                    regKey.Close()
                    strTitleSummary = CStr(BankerArray(0)) & TitleMark6 & CStr(num(0)) & "腳 計算完成"
                    MsgBox(checkCPU() & vbCrLf & checkOSVersion() & vbCrLf & "總計算時間: " & MiliSeconds.Duration.ToString.Substring(0, 8), MsgBoxStyle.Information, strTitleSummary)
                Else
                    regKey.Close()
                End If
            End If
        End If

        ' This runs in every case, including when the banker check above fails.
        optBanker.Checked = False
    End Sub

End Class
