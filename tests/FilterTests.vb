Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Project1

' The filter window as the main window opens it, its save, reset and cancel paths, a statistic
' window opened from it, and the statistic rules the windows rest on.
Public Class FilterTests

    Private Const FiltersKey As String = "Software\SmartMark6\Filters"

    Private Shared Sub Click(ByVal b As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ' Runs the test body with the Filters key as it was before: every value written is undone.
    Private Shared Sub WithFiltersKept(ByVal body As Action)
        Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey(FiltersKey)
        Dim kept As New Dictionary(Of String, Object)
        For Each n As String In key.GetValueNames()
            kept(n) = key.GetValue(n)
        Next
        For Each n As String In kept.Keys
            key.DeleteValue(n)
        Next
        key.Close()
        Try
            body()
        Finally
            key = Registry.LocalMachine.CreateSubKey(FiltersKey)
            For Each n As String In key.GetValueNames()
                If Not kept.ContainsKey(n) Then key.DeleteValue(n)
            Next
            For Each kv In kept
                key.SetValue(kv.Key, kv.Value)
            Next
            key.Close()
        End Try
    End Sub

    Private Shared Function Stored(ByVal name As String) As Object
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey(FiltersKey)
        Stored = key.GetValue(name)
        key.Close()
    End Function

    ' The main window's filter button: a new frmFilter given the main window and shown.
    Private Shared Function OpenFilter(ByVal main As frmMark6) As frmFilter
        Click(main.btnFilterSetting)
        Return Application.OpenForms.OfType(Of frmFilter)().Last()
    End Function

    <Fact>
    Public Sub SaveKeepsEachPresetAndGenerationHonoursIt()
        WithFiltersKept(
            Sub()
                Dim main As New frmMark6
                Dim f As frmFilter = OpenFilter(main)
                Assert.False(main.btnFilterSetting.Enabled)

                f.optFilterSetting2.Checked = True
                f.optEvenOdd4.Checked = True
                f.optFilterSetting3.Checked = True
                f.optSuccessive4.Checked = True
                f.optSuccessiveColor3.Checked = True
                f.nudSumMin.Value = 100
                ' Going back to preset 2 shows its own choices, not preset 3's.
                f.optFilterSetting2.Checked = True
                Assert.True(f.optEvenOdd4.Checked)
                Assert.True(f.optSuccessive0.Checked)
                Assert.Equal(21D, f.nudSumMin.Value)
                f.optFilterSetting3.Checked = True
                Click(f.btnSave)

                Assert.True(f.IsDisposed)
                Assert.True(main.btnFilterSetting.Enabled)
                Assert.Equal("4", Stored("(02)filterEvenOdd"))
                Assert.Equal("4", Stored("(03)filterSuccessive"))
                Assert.Equal("3", Stored("(03)filterSuccessiveColor"))
                Assert.Equal("100", Stored("(03)filterSumMin"))
                Assert.Equal("0", Stored("(03)filterEvenOdd"))
                Assert.Equal("3", Stored("activeFilter"))

                ' Generation reads the active preset back and drops a ticket with four in a row.
                main.chkFilter.Checked = True
                GetType(frmMark6).GetMethod("readFilterRegistry", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, Nothing)
                Assert.False(main.checkfilterAll(10, 11, 12, 13, 20, 30))
                Assert.True(main.checkfilterAll(1, 2, 5, 20, 30, 44))

                ' Opening the window again shows the saved preset 3.
                f = OpenFilter(main)
                Assert.True(f.optFilterSetting3.Checked)
                Assert.True(f.optSuccessive4.Checked)
                Assert.Equal(100D, f.nudSumMin.Value)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetShowsDefaultsAndCancelWritesNothing()
        WithFiltersKept(
            Sub()
                Dim key As RegistryKey = Registry.LocalMachine.CreateSubKey(FiltersKey)
                key.SetValue("activeFilter", "1")
                key.SetValue("(01)filterColorRed", "2")
                key.SetValue("(01)filterSumMax", "200")
                key.Close()

                Dim main As New frmMark6
                Dim f As frmFilter = OpenFilter(main)
                Assert.True(f.optColorRed2.Checked)
                Assert.Equal(200D, f.nudSumMax.Value)

                Click(f.btnReset)
                Assert.True(f.optColorRed0.Checked)
                Assert.Equal(279D, f.nudSumMax.Value)
                Assert.True(f.chkSideNumberCount3.Checked)

                Click(f.btnCancel)
                Assert.True(f.IsDisposed)
                Assert.True(main.btnFilterSetting.Enabled)
                Assert.Equal("2", Stored("(01)filterColorRed"))
                Assert.Equal("200", Stored("(01)filterSumMax"))
            End Sub)
    End Sub

    ' Number of draws and the largest count of primes among the six main numbers of a draw.
    Private Shared Sub PrimeDraws(ByVal main As frmMark6, ByRef six As Integer, ByRef most As Integer)
        Dim primes As New HashSet(Of Short)(New Short() {2, 3, 5, 7, 11, 13, 17, 19, 23, 29, 31, 37, 41, 43, 47})
        Dim rows(157, 8) As Short, count As Short
        For y As Short = 1976 To 2026
            main.loadpass(y, rows, count, "SORT")
            For i As Integer = 1 To count
                Dim p As Integer = 0
                For c As Integer = 1 To 6
                    If primes.Contains(rows(i, c)) Then p += 1
                Next
                If p = 6 Then six += 1
                If p > most Then most = p
            Next
        Next
    End Sub

    <Fact>
    Public Sub StatisticButtonRunsItsWindowAndGivesTheButtonBack()
        WithFiltersKept(
            Sub()
                ' The window's worker reports through the UI thread's message queue, as under Application.Run.
                Dim context As Threading.SynchronizationContext = Threading.SynchronizationContext.Current
                Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                Dim main As New frmMark6
                ' The ball style the main window's Load picks; the window shows each draw's balls.
                main.imageButtonOn = main.ImageStyle1On
                main.imageButtonOff = main.ImageStyle1Off
                Dim f As frmFilter = OpenFilter(main)
                Click(f.btnPrimeCountStatistic)
                Dim r As frmRepeat = Application.OpenForms.OfType(Of frmRepeat)().Last()
                Assert.Equal("有6個質數同時出現過嗎?", r.compareType)
                Assert.False(f.btnPrimeCountStatistic.Enabled)
                Assert.False(f.Enabled)

                Dim worker As BackgroundWorker = r.bgwSuccessiveStatistic
                Dim limit As Date = Now.AddMinutes(2)
                While (worker.IsBusy OrElse r.cmdPause.Enabled) AndAlso Now < limit
                    Application.DoEvents()
                End While
                Dim six, most As Integer
                PrimeDraws(main, six, most)
                If six = 0 Then
                    Assert.Contains("最多" & most & "個質數同時出現!", r.rtbStatistic.Text)
                Else
                    Assert.Contains("有" & six & "次6個質數同時出現!", r.rtbStatistic.Text)
                End If

                r.Close()
                Threading.SynchronizationContext.SetSynchronizationContext(context)
                Assert.True(f.btnPrimeCountStatistic.Enabled)
                Assert.True(f.Enabled)
                f.Close()
            End Sub)
    End Sub

    ' Runs a statistic class as its window does, on a BackgroundWorker; each progress report hands
    ' the state over and lets the class go on.
    Private Shared Sub Run(ByVal work As Action(Of BackgroundWorker, DoWorkEventArgs), ByVal report As Action(Of Object))
        Dim w As New BackgroundWorker With {.WorkerReportsProgress = True, .WorkerSupportsCancellation = True}
        AddHandler w.DoWork, Sub(s, e) work(w, e)
        AddHandler w.ProgressChanged, Sub(s, e) report(e.UserState)
        w.RunWorkerAsync()
        While w.IsBusy
            Application.DoEvents()
        End While
    End Sub

    ' A draw counts as a repeat when its sum equals the sum of one of the lastDrawCount draws before
    ' it; the very first draw only starts the history.
    <Fact>
    Public Sub RepeatStatisticCountsSumsSeenInTheLastDraws()
        Dim main As New frmMark6
        Dim c As New classRepeatStatistic
        c.Instance1(main)
        c.type = "總和"
        c.lastDrawCount = 3
        Dim last As classRepeatStatistic.CurrentState = Nothing
        Run(AddressOf c.repeatStatistic, Sub(u)
                                             last = u
                                             c.stopProcess = False
                                         End Sub)

        Dim sums As New List(Of Integer)
        Dim rows(157, 8) As Short, count As Short
        Dim repeats, others As Integer
        For y As Short = 1976 To 2026
            main.loadpass(y, rows, count, "SORT")
            For i As Integer = 1 To count
                Dim s As Integer = rows(i, 1) + rows(i, 2) + rows(i, 3) + rows(i, 4) + rows(i, 5) + rows(i, 6)
                If sums.Count > 0 Then
                    If sums.Skip(Math.Max(0, sums.Count - 3)).Contains(s) Then repeats += 1 Else others += 1
                End If
                sums.Add(s)
            Next
        Next
        Assert.Equal(repeats, CInt(last.winFirstArray(0, 0)))
        Assert.Equal(others, CInt(last.winFirstArray(0, 1)))
        Assert.Equal(CLng(repeats + others), last.compareCount)
    End Sub

    ' Small sums are those below the middle of the balls in play: 111 for 36 balls up to 151 for 49
    ' (so 150 is small); the row of each era changes after the era's last draw.
    <Fact>
    Public Sub LargeSmallStatisticUsesEachEraMiddle()
        Dim main As New frmMark6
        Dim c As New classLargeSmallStatistic
        c.Instance1(main)
        Dim last As classLargeSmallStatistic.CurrentState = Nothing
        Run(AddressOf c.largeSmallStatistic, Sub(u)
                                                 last = u
                                                 c.stopProcess = False
                                             End Sub)

        Dim middle() As Integer = {0, 111, 123, 129, 138, 144, 151}
        Dim small(6), large(6) As Integer
        Dim era As Integer = 1
        Dim rows(157, 8) As Short, count As Short
        For y As Short = 1976 To 2026
            main.loadpass(y, rows, count, "SORT")
            For i As Integer = 1 To count
                Dim s As Integer = rows(i, 1) + rows(i, 2) + rows(i, 3) + rows(i, 4) + rows(i, 5) + rows(i, 6)
                If s < middle(era) Then small(era) += 1 Else large(era) += 1
                If (y = 1983 And i = 64) Or (y = 1987 And i = 78) Or (y = 1990 And i = 7) Or (y = 1996 And i = 45) Or (y = 2002 And i = 52) Then era += 1
            Next
        Next
        For era = 1 To 6
            Assert.Equal(small(era), CInt(last.winFirstArray(era, 0)))
            Assert.Equal(large(era), CInt(last.winFirstArray(era, 1)))
        Next
    End Sub

    ' Runs the repeat-all-records statistic from the filter window's button, resuming from the
    ' Repeat.dat lines that saved(pairs) gives, where pairs is the count of all pairs of draws; with
    ' exitAfter > 0 the window's exit button is pressed that many ms into the run. Hands back the
    ' result text and the Repeat.dat lines the run leaves, or throws what the run threw.
    Private Shared Function RunRepeatAll(ByVal saved As Func(Of Long, String()), ByVal exitAfter As Integer, ByRef result As String) As String()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "filtertests" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Dim shown As String = Nothing
        Dim failure As Exception = Nothing
        ' The first control stays the runner thread's: Mono posts every worker's reports there.
        WindowsFormsSynchronizationContext.AutoInstall = True
        Dim run As New Threading.Thread(
            Sub()
                Try
                    Dim main As New frmMark6
                    main.programPath = dir & IO.Path.DirectorySeparatorChar
                    Dim n As Long = main.totalNumberOfDraws("1_36")
                    IO.File.WriteAllText(IO.Path.Combine(dir, "Repeat.dat"), String.Join(vbCrLf, saved(n * (n - 1) / 2)), Text.Encoding.Default)
                    Dim f As New frmFilter
                    f.Instance(main)
                    f.Show()
                    Dim r As frmRepeat = Nothing
                    Dim t As New Timer With {.Interval = Math.Max(exitAfter, 1)}
                    AddHandler t.Tick, Sub()
                                           t.Stop()
                                           r = Application.OpenForms.OfType(Of frmRepeat)().Last()
                                           If exitAfter > 0 Then Click(r.cmdExit)
                                       End Sub
                    t.Start()
                    Click(f.btnRepeatAllRecordStatistic)
                    shown = r.rtbStatistic.Text
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        run.IsBackground = True
        run.SetApartmentState(Threading.ApartmentState.STA)
        run.Start()
        Assert.True(run.Join(60000))
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        result = shown
        RunRepeatAll = IO.File.ReadAllLines(IO.Path.Combine(dir, "Repeat.dat"), Text.Encoding.Default)
        IO.Directory.Delete(dir, True)
    End Function

    ' The repeat-all-records statistic resumes from the Repeat.dat it saved, passes over years that
    ' hold no draws, saves again when every pair of draws has been compared, moves to the next
    ' period's row once after the last draw of a period, and stops and saves when its window closes.
    <Fact>
    Public Sub RepeatAllRecordsResumesAndSkipsYearsWithoutDraws()
        Dim result As String = ""
        ' Saved after draw 30 of 2019 was compared with draw 28 of 2020; 2019 holds no draws.
        Dim saved() As String = RunRepeatAll(Function(pairs) {"N", "2019", "30", "2020", "28", CStr(pairs - 1), "3", "0", "9", "8", "7", "0", "0", "0", "0", ""}, 0, result)
        Assert.StartsWith("計算完成!", result)
        Assert.Equal("2020", saved(1))
        Assert.Equal("30", saved(2))

        ' Draw 64 of 1983, the last with 36 balls, compared with draws 50 to 63 of its year, then the
        ' next draws until the exit button ends the run, which is kept for the next run.
        saved = RunRepeatAll(Function(pairs) {"N", "1983", "64", "1983", "49", "1000", "3", "0", "9", "8", "7", "0", "0", "0", "0", ""}, 1000, result)
        Assert.Equal("1983", saved(1))
        Assert.True(CInt(saved(2)) > 64)
    End Sub
End Class
