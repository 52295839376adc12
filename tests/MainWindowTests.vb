Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports Project1

''' <summary>
''' The main window as the program starts it: the form My.Forms makes, started by frmLoading as
''' frmMark6_Load does behind its expiry check. It lives on one thread of its own that runs the
''' tests' steps in turn; it pumps no messages between steps, so it leaves the X events of other
''' tests' windows alone. The timing box after a run, the news and the version check are switched
''' off in the registry for the run and restored afterwards.
''' </summary>
Public Class MainWindow
    Implements IDisposable

    Public ReadOnly Main As frmMark6
    ''' <summary>The result boxes as the start-up leaves them.</summary>
    Public ReadOnly StartPass, StartResult, LoadingText As String
    ''' <summary>
    ''' An STA background thread that builds the forms and then runs queued steps in order; it ends
    ''' only after Dispose calls CompleteAdding and the queue drains.
    ''' </summary>
    Private ReadOnly uiThread As Thread
    ''' <summary>
    ''' First in, first out: Ui adds each step and the window's thread takes them one at a time, so
    ''' no two steps ever run at once.
    ''' </summary>
    Private ReadOnly steps As New System.Collections.Concurrent.BlockingCollection(Of Action)
    ''' <summary>
    ''' Registry values as they were before the run; Nothing marks a value that was absent, which
    ''' Dispose deletes instead of writing back.
    ''' </summary>
    Private ReadOnly saved As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Each of these is set to "n" for the whole run, so start-up and generation skip the matching
    ''' box, news or check.
    ''' </summary>
    Private Shared ReadOnly startValues As String() = {"showsummary", "shownews", "autochecknewversion"}

    Public Sub New()
        ' CreateSubKey opens the key for writing, or creates it first, so a first run on a clean
        ' machine still works.
        Dim key = Registry.LocalMachine.CreateSubKey("Software\SmartMark6")
        For Each name In startValues
            ' Read before overwriting; GetValue gives Nothing for a missing value, which is what
            ' saved records.
            saved(name) = key.GetValue(name)
            key.SetValue(name, "n")
        Next
        ' Closed before the thread starts, so the form's start-up already reads the "n" values.
        key.Close()
        ' These locals are written on the window's thread and read here only after
        ' started.WaitOne, which orders the write before the read.
        Dim m As frmMark6 = Nothing
        Dim pass As String = Nothing, result As String = Nothing, loadingLog As String = Nothing
        Dim started As New ManualResetEvent(False)
        ' Mono hands every worker's reports to the thread that made the process's first control;
        ' that stays the runner's thread, which pumps them in the statistic tests.
        WindowsFormsSynchronizationContext.AutoInstall = True
        ' The form comes from the My.Forms default instance, so the program's own references to
        ' that instance reach the same object the tests drive.
        uiThread = New Thread(Sub()
                            m = Project1.My.MyProject.Forms.frmMark6
                            Dim loading As New frmLoading
                            ' LoadingText gets the text only if the loading form closes before
                            ' started is set; otherwise loadingLog is still Nothing when the
                            ' constructor copies it.
                            AddHandler loading.FormClosing, Sub() loadingLog = loading.rtbLoading.Text
                            ' Hands m to the loading form before it is shown.
                            loading.Instance(m)
                            loading.Show()
                            ' This only arms the timer: a Windows Forms timer ticks through the
                            ' message loop, which this thread runs only while something inside a
                            ' step pumps messages.
                            m.tmrNews.Enabled = True
                            ' Read straight after start-up and before any test step, so StartPass
                            ' and StartResult show the untouched start-up state.
                            pass = m.rtbPassResult.Text
                            result = m.rtbResult.Text
                            ' Set only after the three texts are read, so the constructor never
                            ' copies them half-filled.
                            started.Set()
                            ' GetConsumingEnumerable blocks while the queue is empty and ends once
                            ' adding is complete and the queue is drained; the thread then exits,
                            ' which lets Dispose's Join return.
                            For Each stepToRun In steps.GetConsumingEnumerable()
                                stepToRun()
                            Next
                        End Sub)
        ' Must be set before Start; Windows Forms dialogs need a single-threaded apartment.
        uiThread.SetApartmentState(ApartmentState.STA)
        ' A background thread does not keep the process alive if a step never finishes.
        uiThread.IsBackground = True
        uiThread.Start()
        ' The runner waits here until the form is built and the start texts are read.
        started.WaitOne()
        Main = m
        StartPass = pass
        StartResult = result
        LoadingText = loadingLog
    End Sub

    ''' <summary>Runs a step on the window's thread and hands back what it threw.</summary>
    Public Sub Ui(ByVal a As Action)
        ' Written on the window's thread inside the wrapper and read here only after done is
        ' signalled.
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEvent(False)
        ' The Try keeps a throwing step from ending the consuming loop, which would leave every
        ' later Ui call waiting for ever.
        steps.Add(Sub()
                      Try
                          a()
                      Catch ex As Exception
                          failure = ex
                      End Try
                      ' Signalled on both paths, so the caller wakes whether or not the step
                      ' threw.
                      done.Set()
                  End Sub)
        ' Ui must not be called from inside a step: the window's thread would then wait on a step
        ' queued behind the one it is still running.
        done.WaitOne()
        ' ExceptionDispatchInfo rethrows with the original stack trace, so a failed assertion
        ' points at its line inside the step.
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Raises an event of a control as the user does (OnClick, OnEnter), through the handlers joined to it.</summary>
    Public Shared Sub Raise(ByVal c As Control, Optional ByVal method As String = "OnClick")
        ' Looks up the protected OnX(EventArgs) method declared on Control; MethodInfo.Invoke
        ' still dispatches virtually, so a control's override runs, then the event reaches the
        ' form's handlers.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Reads an instance field by name, public or not; it walks from the runtime type up the base
    ''' types because GetField does not return private fields declared on a base type.
    ''' </summary>
    Public Shared Function Field(ByVal f As Object, ByVal name As String) As Object
        Dim t = f.GetType()
        ' If no type in the chain declares the name, t becomes Nothing and the next GetField call
        ' throws NullReferenceException.
        Do While t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance) Is Nothing
            t = t.BaseType
        Loop
        ' The lookup is repeated on the type that declared the field, then read from f.
        Return t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(f)
    End Function

    Public Function Ball(ByVal n As Integer) As CheckBox
        ' VB exposes WithEvents control fields as properties, hence GetProperty; for a name that
        ' does not exist GetProperty returns Nothing and the GetValue call throws.
        Return CType(Main.GetType().GetProperty("chkBall" & n).GetValue(Main), CheckBox)
    End Function

    ''' <summary>Clears the picks, then ticks the given balls as the user does.</summary>
    Public Sub Pick(ByVal ParamArray balls() As Integer)
        ' Clearing first leaves exactly the given balls picked; Pick() with no balls just clears.
        Raise(Main.btnClearBalls)
        For Each b In balls
            ' Setting Checked raises CheckedChanged, so the form's handlers see each tick as it
            ' happens, updating the total and results step by step.
            Ball(b).Checked = True
        Next
    End Sub

    ''' <summary>The generated tickets, rows 1 to TotalTickets.</summary>
    Public Function Tickets() As List(Of Integer())
        ' Rows start at 1 and columns 1 to 6 hold a ticket; row 0 and column 0 are never read.
        Dim arr = CType(Field(Main, "ResultGenArray"), Byte(,))
        Dim n = CLng(Field(Main, "TotalTickets"))
        Dim list As New List(Of Integer())
        ' With TotalTickets at 0 the loop does not run and an empty list comes back.
        For i = 1 To n
            ' Byte values widen to Integer so tests can compare them with plain integer arrays.
            list.Add(New Integer() {arr(i, 1), arr(i, 2), arr(i, 3), arr(i, 4), arr(i, 5), arr(i, 6)})
        Next
        Return list
    End Function

    ''' <summary>Answers the next file dialog of d with path, as a user typing it and pressing OK.</summary>
    Public Shared Sub Answer(ByVal d As CommonDialog, ByVal path As String)
        ' The timer ticks on the thread that made it, and only while the dialog's modal loop pumps
        ' messages, so Answer must be called before the Raise that opens the dialog.
        Dim t As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' The dialog's private form field is Nothing until the dialog is
                               ' shown; the same reflection path serves every CommonDialog kind.
                               Dim frm = CType(GetType(CommonDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d), Form)
                               ' Ticks that come before the dialog is on screen just wait for the
                               ' next one, 200 ms later.
                               If frm Is Nothing OrElse Not frm.Visible Then Exit Sub
                               ' Stopped first, so one Answer answers one dialog only; a second
                               ' dialog needs another call.
                               t.Stop()
                               ' Only file dialogs take the path; any other dialog, such as the
                               ' print dialog, is just accepted and path goes unused.
                               If TypeOf d Is FileDialog Then
                                   CType(Field(d, "fileNameComboBox"), ComboBox).Text = path
                                   CType(Field(d, "openSaveButton"), Button).PerformClick()
                               Else
                                   CType(Field(d, "accept_button"), Button).PerformClick()
                               End If
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Closes the next message box and hands back its caption.</summary>
    Public Shared Function AnswerMessage() As Func(Of String)
        ' Stays Nothing until a tick finds and closes a box.
        Dim caption As String = Nothing
        Dim t As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' The message box form is matched by its type name, since its type
                               ' is not reachable as a public type.
                               Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = "MessageBoxForm")
                               If box Is Nothing Then Exit Sub
                               t.Stop()
                               caption = box.Text
                               box.Close()
                           End Sub
        ' As with Answer, ticks come only while the box's modal loop runs, so this must be armed
        ' before the step that shows the box.
        t.Start()
        ' A getter is handed back instead of the string because the caption is only known later,
        ' in a tick; call it after the action that showed the box has returned.
        Return Function() caption
    End Function

    ''' <summary>Sets a value under HKLM\Software\SmartMark6[\sub] for the length of a call.</summary>
    ''' Each write is closed at once: Mono saves a key when it is closed, and the program opens its
    ''' keys afresh.
    Public Shared Sub WithValue(ByVal subKey As String, ByVal name As String, ByVal value As String, ByVal a As Action)
        ' subKey is appended as given, so it must be empty or begin with a backslash, as
        ' "\Filters" does.
        Dim key = Registry.LocalMachine.CreateSubKey("Software\SmartMark6" & subKey)
        ' Nothing when the value is absent, which makes the Finally delete it instead of writing
        ' it back.
        Dim old = key.GetValue(name)
        key.SetValue(name, value)
        key.Close()
        ' Finally puts the old value back even when an assertion inside a fails, so later tests
        ' see the registry unchanged.
        Try
            a()
        Finally
            key = Registry.LocalMachine.CreateSubKey("Software\SmartMark6" & subKey)
            ' DeleteValue with False does not throw when the value is already gone.
            If old Is Nothing Then key.DeleteValue(name, False) Else key.SetValue(name, old)
            key.Close()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs on the window's thread, where the form was made; setting the My.Forms default
        ' instance to Nothing disposes that form.
        Ui(Sub() Project1.My.MyProject.Forms.frmMark6 = Nothing)
        ' Ends the consuming loop once the queue drains; Join then waits for the thread, so the
        ' forms are gone before the registry is restored.
        steps.CompleteAdding()
        uiThread.Join()
        Dim key = Registry.LocalMachine.CreateSubKey("Software\SmartMark6")
        For Each name In startValues
            ' Values that were absent before the run are deleted, not left as "n".
            If saved(name) Is Nothing Then key.DeleteValue(name, False) Else key.SetValue(name, saved(name))
        Next
        key.Close()
    End Sub
End Class

''' <summary>
''' One test a job of the main window, through its own handlers, then the rules they rest on.
''' Expected draws, tickets and wins are counted here from the loaded draws.
''' </summary>
Public Class MainWindowTests
    Implements IClassFixture(Of MainWindow)

    ''' <summary>
    ''' xUnit builds one MainWindow per test class and shares it, so state one test leaves behind
    ''' carries into the next; tests put back the options they switch.
    ''' </summary>
    Private ReadOnly w As MainWindow
    Private ReadOnly f As frmMark6

    Public Sub New(ByVal fixture As MainWindow)
        w = fixture
        ' f is the same form object for every test in the class.
        f = fixture.Main
    End Sub

    ''' <summary>
    ''' Fills a local array through the form's own loadpass and copies rows 1 to n; in a row,
    ''' columns 1 to 6 hold the main numbers and column 7 the special one.
    ''' </summary>
    Private Function Draws(ByVal y As Short, Optional ByVal mode As String = "SORT") As List(Of Short())
        Dim arr(157, 8) As Short
        Dim n As Short
        f.loadpass(y, arr, n, mode)
        Dim list As New List(Of Short())
        ' List index 0 is draw 1, so Draws(y)(116) is the 117th draw of the year.
        For d = 1 To n
            list.Add(New Short() {arr(d, 1), arr(d, 2), arr(d, 3), arr(d, 4), arr(d, 5), arr(d, 6), arr(d, 7)})
        Next
        Return list
    End Function

    ' The tier of a ticket against a draw: 1 to 7, or 0 for no win.
    Private Shared Function Tier(ByVal t As Integer(), ByVal d As Short()) As Integer
        ' main counts ticket numbers among the draw's first six; special tells whether the draw's
        ' seventh number is on the ticket.
        Dim main = t.Count(Function(x) d.Take(6).Contains(CShort(x)))
        Dim special = t.Contains(d(6))
        ' The key packs both facts: 5 main plus the special gives 55, tier 2; 3 main without it
        ' gives 30, tier 7; 2 main plus the special gives 25, which falls through to 0.
        Select Case main * 10 + If(special, 5, 0)
            Case 60 : Return 1
            Case 55 : Return 2
            Case 50 : Return 3
            Case 45 : Return 4
            Case 40 : Return 5
            Case 35 : Return 6
            Case 30 : Return 7
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' Every k-number subset of balls, in input order; for {1,2,3} and k 2 it gives {1,2}, {1,3},
    ''' {2,3}, and for eight balls and k 6 it gives 28.
    ''' </summary>
    Private Shared Function Combos(ByVal balls As Integer(), ByVal k As Integer) As List(Of Integer())
        Dim r As New List(Of Integer())
        ' k 0 yields one empty subset, which ends the recursion.
        If k = 0 Then r.Add(New Integer() {}) : Return r
        ' i stops at Length - k so at least k - 1 balls remain after it for the rest of the
        ' subset.
        For i = 0 To balls.Length - k
            For Each rest In Combos(balls.Skip(i + 1).ToArray(), k - 1)
                r.Add((New Integer() {balls(i)}).Concat(rest).ToArray())
            Next
        Next
        Return r
    End Function

    <Fact>
    Public Sub Start_LoadsSettingsAndShowsTheLatestYear()
        w.Ui(Sub()
                 Dim key = Registry.LocalMachine.OpenSubKey("Software\SmartMark6")
                 ' Same defaults as the form is expected to use when a value is missing; the first
                 ' prize text may hold commas, so it goes through CDbl before CLng.
                 Dim price = key.GetValue("ticketprice", "10"), first = key.GetValue("1stprize", "5,000,000")
                 key.Close()
                 ' frmLoading follows the settings it reads between its steps.
                 Assert.Contains("最新版本 檢查中!...你選擇不檢查最新版本!", w.LoadingText)
                 Assert.Contains("最新消息 讀取中!...你選擇不顯示最新消息!", w.LoadingText)
                 Assert.EndsWith("啟動完成", w.LoadingText.TrimEnd())
                 Assert.StartsWith("2026年六合彩攪珠結果", w.StartPass)
                 Assert.EndsWith("請選擇號碼!", w.StartResult.TrimEnd())
                 Assert.NotNull(f.imageButtonOn)
                 Assert.Equal(CLng(CDbl(first)), f.firstPrize)
                 Assert.Equal("$" & price, f.lblTicketPrizeValue.Text)
                 ' Items are compared as strings, whatever object type the combo box holds.
                 Assert.Contains("2025年", f.cboCheckYear.Items.Cast(Of Object).Select(Function(x) x.ToString()))
             End Sub)
    End Sub

    <Fact>
    Public Sub YearResults_ShowSortedInOrderAndPrizes()
        w.Ui(Sub()
                 ' Sort is chosen first so the year buttons show sorted results.
                 f.optSort.Checked = True
                 MainWindow.Raise(f.cmd2002)
                 MainWindow.Raise(f.cmd2003)
                 Assert.StartsWith("2003年六合彩攪珠結果 (羊年)", f.rtbPassResult.Text)
                 ' The shown sum matches the six main numbers only: 1 + 22 + 36 + 38 + 39 + 47 =
                 ' 183, leaving out the special 27.
                 Assert.Contains("12月30日[星期二](117期) - 01, 22, 36, 38, 39, 47 (27) [總和=183,大,單][特碼:大,單]", f.rtbPassResult.Text)
                 f.optOrder.Checked = True
                 ' Switching to drawn order redisplays the year; draw 117 (index 116) from the
                 ' unsorted load gives the expected line.
                 Dim d = Draws(2003, "NONSORT")(116)
                 Assert.Contains("(117期) - " & String.Join(", ", d.Take(6).Select(Function(x) x.ToString("00"))) & " (27)", f.rtbPassResult.Text)
                 ' Proves this draw's drawn order differs from sorted order, so the check above
                 ' really tells the two modes apart.
                 Assert.NotEqual(d.Take(6).OrderBy(Function(x) x), d.Take(6))
                 f.optPrize.Checked = True
                 MainWindow.Raise(f.cmd2020)
                 Assert.StartsWith("2020年六合彩派彩 (鼠年)", f.rtbPassResult.Text)
                 Assert.Contains("12月29日[星期二](030期) - 頭獎 $無派彩(0注中)", f.rtbPassResult.Text)
                 Assert.Contains("總投注額 $34,882,554", f.rtbPassResult.Text)
                 ' Sort goes back on for the 2021 count and for later tests.
                 f.optSort.Checked = True
                 ' Each of the 123 draws of 2021 shows a day of its own.
                 MainWindow.Raise(f.cmd2021)
                 ' Takes the month-and-day prefix of every line, so a repeated day would lower the
                 ' distinct count below 123.
                 Dim days = Text.RegularExpressions.Regex.Matches(f.rtbPassResult.Text, "\d+月\d+日\[").Cast(Of Text.RegularExpressions.Match)().Select(Function(m) m.Value)
                 Assert.Equal(123, days.Distinct().Count())
             End Sub)
    End Sub

    <Fact>
    Public Sub Generate_EachModeMakesItsTickets()
        w.Ui(Sub()
                 ' Seven or more balls make the smart set of style 1 at once.
                 w.Pick(1, 2, 3, 4, 5, 6, 7, 8)
                 Assert.Equal("8", f.lblTotalBalls.Text)
                 Assert.StartsWith("六合彩聰明組合", f.rtbResult.Text)
                 Assert.Contains("組合1", f.rtbResult.Text)
                 ' Four rows are expected in ResultGenArray for these eight balls in this mode.
                 Assert.Equal(4, w.Tickets().Count)
                 ' The shown cost is the ticket count times chargeForTicket, formatted with no
                 ' decimals.
                 Assert.Contains("注數 : 4注 ($" & FormatNumber(4 * f.chargeForTicket, 0) & ")", f.rtbResult.Text)

             End Sub)
        ' With the summary on, a run ends with its timing box, which names the processor.
        MainWindow.WithValue("", "showsummary", "y", Sub() w.Ui(Sub()
                 ' Armed before switching to full mode, since the timing box appears at the end of
                 ' that run and blocks the step until closed.
                 Dim caption = MainWindow.AnswerMessage()
                 f.optFull.Checked = True
                 ' Read only after the Checked assignment returns, by which time a tick has closed
                 ' the box.
                 Assert.Equal("8個號碼複式 計算完成", caption())
             End Sub))
        w.Ui(Sub()
                 Dim full = w.Tickets()
                 ' Full mode over eight balls gives every six-number subset: C(8,6) = 28, with no
                 ' duplicates.
                 Assert.Equal(28, full.Count)
                 Assert.Equal(28, full.Select(Function(t) String.Join(",", t)).Distinct().Count())
                 ' Each ticket is in ascending order and uses only the picked balls 1 to 8.
                 Assert.All(full, Sub(t) Assert.True(t.SequenceEqual(t.OrderBy(Function(x) x)) And t.All(Function(x) x >= 1 And x <= 8)))

                 ' In this mode the picks themselves become six balls and the single ticket is
                 ' exactly those six.
                 f.optCompGenNoRepeat.Checked = True
                 Dim one = w.Tickets()
                 Assert.Single(one)
                 Assert.Equal("6", f.lblTotalBalls.Text)
                 Assert.Equal(Enumerable.Range(1, 49).Where(Function(i) f.BallsArray(i)), one(0))

                 f.optProfessor17.Checked = True
                 Dim t17 = w.Tickets()
                 Assert.Equal(17, t17.Count)
                 ' The first nine tickets, 54 numbers in all, together cover each of 1 to 49.
                 Assert.Equal(Enumerable.Range(1, 49), t17.Take(9).SelectMany(Function(t) t).Distinct().OrderBy(Function(x) x))
             End Sub)
    End Sub

    <Fact>
    Public Sub Banker_EveryTicketHoldsTheBankers()
        w.Ui(Sub()
                 w.Pick(1, 2, 3, 4, 5, 6, 7, 8)
                 f.optBanker.Checked = True
                 ' The banker window is open while the step goes on, so it is not modal; Single
                 ' also proves only one is open.
                 Dim b = Application.OpenForms.OfType(Of frmBanker)().Single()
                 Assert.False(f.tabMark6.Enabled)
                 ' Balls 1 and 2 become bankers.
                 b.chkBall1.Checked = True
                 b.chkBall2.Checked = True
                 MainWindow.Raise(b.btnOK)
                 Dim tickets = w.Tickets()
                 ' With 2 bankers among 8 balls, each ticket takes 4 of the other 6: C(6,4) = 15.
                 Assert.Equal(15, tickets.Count)
                 Assert.All(tickets, Sub(t) Assert.True(t.Contains(1) And t.Contains(2)))
                 Assert.Contains("2膽[01, 02]拖6腳 - 無過濾", f.rtbResult.Text)
                 Assert.True(f.tabMark6.Enabled)
                 ' After OK the main tab is usable again and the banker option unticks itself.
                 Assert.False(f.optBanker.Checked)
             End Sub)
    End Sub

    <Fact>
    Public Sub Check_CountsPrizesAndPagesWinsAndLosses()
        w.Ui(Sub()
                 w.Pick(1, 2, 3, 4, 5, 6, 7, 8)
                 f.optFull.Checked = True
                 ' A draw picked from the list fills the result boxes.
                 f.cboCheckYear.SelectedItem = "2025年"
                 ' Index 1 is expected to fill the result boxes with the year's last draw, as the
                 ' asserts check.
                 f.cboCheckDraw.SelectedIndex = 1
                 Dim last = Draws(2025).Last()
                 Assert.Equal(CStr(last(0)), f.txtResult1.Text)
                 Assert.Equal(CStr(last(6)), f.txtResult7.Text)

                 ' Typed results: main numbers 1, 2, 3, 4, 20, 30 and special 5.
                 f.txtResult1.Text = "1" : f.txtResult2.Text = "2" : f.txtResult3.Text = "3" : f.txtResult4.Text = "4"
                 f.txtResult5.Text = "20" : f.txtResult6.Text = "30" : f.txtResult7.Text = "5"
                 Assert.True(f.cmdCheck.Enabled)
                 MainWindow.Raise(f.cmdCheck)
                 Dim d As Short() = {1, 2, 3, 4, 20, 30, 5}
                 ' Expected tiers are counted independently with Tier over the 28 tickets; for
                 ' example {1,2,3,4,5,6} has 4 main plus the special, key 45, tier 4, and
                 ' {1,2,3,5,6,7} has 3 plus the special, key 35, tier 6.
                 Dim tiers = w.Tickets().Select(Function(t) Tier(t, d)).ToArray()
                 Assert.Equal("四獎: " & tiers.Count(Function(x) x = 4), f.lbl4th.Text)
                 Assert.Equal("五獎: " & tiers.Count(Function(x) x = 5), f.lbl5th.Text)
                 Assert.Equal("六獎: " & tiers.Count(Function(x) x = 6), f.lbl6th.Text)
                 Assert.Equal("七獎: " & tiers.Count(Function(x) x = 7), f.lbl7th.Text)
                 Assert.Equal("獎金$ 34,720", f.lblWin.Text)
                 ' Principal is the 28 tickets times one ticket's price.
                 Assert.Equal("本金$ " & FormatNumber(28 * f.chargeForTicket, 0), f.lblPrincipal.Text)
                 ' An emptied result box disables the check.
                 f.txtResult1.Text = ""
                 Assert.False(f.cmdCheck.Enabled)
                 ' Put back so the later views still have a full result to show.
                 f.txtResult1.Text = "1"

                 f.optWinTickets.Checked = True
                 ' Ticket lines are told apart from headings by the ")  " after their number, as
                 ' in "1)  03, 09, ...".
                 Dim lines = f.rtbCheckResult.Lines.Where(Function(l) l.Contains(")  ")).ToList()
                 ' The win view lists exactly the tickets with a tier above 0.
                 Assert.Equal(tiers.Count(Function(x) x > 0), lines.Count)
                 Assert.DoesNotContain(lines, Function(l) l.Contains("[唔中]"))
                 f.optLoseTickets.Checked = True
                 lines = f.rtbCheckResult.Lines.Where(Function(l) l.Contains(")  ")).ToList()
                 Assert.Equal(tiers.Count(Function(x) x = 0), lines.Count)
                 Assert.All(lines, Sub(l) Assert.EndsWith("[唔中]", l))
                 ' The combined view goes back on for the following tests.
                 f.optShowWinLose.Checked = True

                 ' A year that holds only its newest draw lists it first, and has no result for the draws before.
                 Dim records = GetType(frmMark6).GetField("lastestRecords", BindingFlags.NonPublic Or BindingFlags.Instance)
                 Dim old = records.GetValue(f)
                 Try
                     ' One record, sorted per the form's rules: main numbers 3, 7, 12, 21, 30, 45
                     ' and special 40.
                     records.SetValue(f, "2026-002-45-03-30-12-07-21-40|")
                     f.cboCheckYear.SelectedItem = "2026年"
                     ' Armed before the draw picks, since index 2 is expected to raise a box that
                     ' would block the step.
                     Dim caption = MainWindow.AnswerMessage()
                     f.cboCheckDraw.SelectedIndex = 1
                     Assert.Equal("3", f.txtResult1.Text)
                     Assert.Equal("40", f.txtResult7.Text)
                     f.cboCheckDraw.SelectedIndex = 2
                     Assert.Equal("提示", caption())
                     ' After the box the result boxes are left empty.
                     Assert.Equal("", f.txtResult1.Text)
                 Finally
                     records.SetValue(f, old)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub CheckPeriod_CountsEveryDrawFromStartToEnd()
        w.Ui(Sub()
                 w.Pick(1, 2, 3, 4, 5, 6, 7, 8)
                 f.optFull.Checked = True
                 f.cboEndYear.SelectedItem = "2003年"
                 ' Raising OnEnter before each choice runs the box's Enter handlers as focus
                 ' moving into it would, ahead of the selection.
                 MainWindow.Raise(f.cboStartYear, "OnEnter")
                 f.cboStartYear.SelectedItem = "2002年"
                 MainWindow.Raise(f.cboEndDraw, "OnEnter")
                 f.cboEndDraw.SelectedItem = "010期"
                 MainWindow.Raise(f.cboStartDraw, "OnEnter")
                 f.cboStartDraw.SelectedItem = "100期"
                 ' The check button is enabled once start and end are both chosen.
                 Assert.True(f.cmdCheckPeriod.Enabled)
                 MainWindow.Raise(f.cmdCheckPeriod)
                 ' Skip(99) starts at draw 100 of 2002, then draws 1 to 10 of 2003 follow.
                 Dim period = Draws(2002).Skip(99).Concat(Draws(2003).Take(10)).ToList()
                 ' Every ticket is tried against every draw in the period.
                 Dim tiers = (From t In w.Tickets() From d In period Select Tier(t, d)).ToArray()
                 Assert.StartsWith("2002年100期 至 2003年010期 結果對獎", f.rtbCheckResult.Text)
                 Assert.Equal("六獎: " & tiers.Count(Function(x) x = 6), f.lbl6th.Text)
                 Assert.Equal("七獎: " & tiers.Count(Function(x) x = 7), f.lbl7th.Text)
                 ' A ticket cost 5 a draw in these years.
                 Assert.Equal("本金$ " & FormatNumber(period.Count * 28 * 5, 0), f.lblPrincipal.Text)

                 ' 1716 tickets that all lose against the draw fill two pages of losing tickets.
                 Dim first = Draws(2003)(0)
                 ' Contains looks at all seven numbers, so the 13 picks avoid the special too; 42
                 ' candidates remain and the first 13 are taken.
                 w.Pick(Enumerable.Range(1, 49).Where(Function(b) Not first.Contains(CShort(b))).Take(13).ToArray())
                 f.optFull.Checked = True
                 MainWindow.Raise(f.cboStartYear, "OnEnter")
                 f.cboStartYear.SelectedItem = "2003年"
                 f.cboEndYear.SelectedItem = "2003年"
                 MainWindow.Raise(f.cboEndDraw, "OnEnter")
                 f.cboEndDraw.SelectedItem = "001期"
                 MainWindow.Raise(f.cboStartDraw, "OnEnter")
                 f.cboStartDraw.SelectedItem = "001期"
                 MainWindow.Raise(f.cmdCheckPeriod)
                 ' No ticket shares a number with the draw, so none reaches the three main numbers
                 ' tier 7 needs.
                 Assert.Equal("七獎: 0", f.lbl7th.Text)
                 f.optLoseTickets.Checked = True
                 ' The form's page count is read directly, since nothing on screen is checked for
                 ' it.
                 Assert.Equal(2, CInt(MainWindow.Field(f, "totalResultCheckPage")))
                 f.optShowWinLose.Checked = True
             End Sub)
    End Sub

    <Fact>
    Public Sub SaveAndOpen_BringBackTheTickets()
        ' The Finally deletes the file even when an assertion fails; File.Delete does not throw
        ' when the file is missing.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "mainwindow-test.mk6")
        Try
            w.Ui(Sub()
                     ' Seven balls in full mode give C(7,6) = 7 tickets; in Combos order the first
                     ' leaves out 41 and the last leaves out 3, as checked below.
                     w.Pick(3, 9, 14, 20, 27, 33, 41)
                     f.optFull.Checked = True
                     Dim saved = w.Tickets()
                     ' Armed before the Raise, because the save dialog's modal loop is what lets
                     ' the timer tick.
                     MainWindow.Answer(f.SaveFileDialog1, path)
                     MainWindow.Raise(f.cmdSave)
                     Assert.StartsWith("六合彩複式", IO.File.ReadAllLines(path, Text.Encoding.Default)(0))

                     ' Clearing first proves that opening the file, not leftover state, brings the
                     ' tickets back.
                     MainWindow.Raise(f.btnClearBalls)
                     Assert.Equal("0", f.lblTotalBalls.Text)
                     MainWindow.Answer(f.OpenFileDialog1, path)
                     MainWindow.Raise(f.cmdOpen)
                     Assert.Equal("7", f.lblTotalBalls.Text)
                     ' Compared as joined strings so both the contents and the order of tickets
                     ' must match.
                     Assert.Equal(saved.Select(Function(t) String.Join(",", t)), w.Tickets().Select(Function(t) String.Join(",", t)))
                     Assert.Contains("1)  03, 09, 14, 20, 27, 33", f.rtbResult.Text)
                     Assert.Contains("7)  09, 14, 20, 27, 33, 41", f.rtbResult.Text)
                 End Sub)
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub Print_PrintsTheResultPages()
        ' Printing needs a printer on the host (a CUPS queue such as cups-pdf under Mono).
        Assert.True(Drawing.Printing.PrinterSettings.InstalledPrinters.Count > 0, "no printer installed")
        w.Ui(Sub()
                 ' Twelve balls in full mode give every six-number subset, far more than one page
                 ' holds.
                 w.Pick(1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12)
                 f.optFull.Checked = True
                 ' A preview controller draws the pages to images instead of sending them to the
                 ' printer, and GetPreviewPageInfo gives one entry per page.
                 Dim pc As New Drawing.Printing.PreviewPrintController()
                 f.PrintDocument1.PrintController = pc
                 ' The print dialog is no FileDialog, so Answer only presses accept and the empty
                 ' path goes unused.
                 MainWindow.Answer(f.PrintDialog1, "")
                 MainWindow.Raise(f.cmdPrintGen)
                 ' 924 tickets do not fit one page; the handler asks for more pages until all is drawn.
                 Assert.True(pc.GetPreviewPageInfo().Length > 1)
                 ' The text the print handler worked through is expected to equal the result box.
                 Assert.Equal(f.rtbResult.Text, CStr(MainWindow.Field(f, "tempString")))
             End Sub)
    End Sub

    <Fact>
    Public Sub Totals_CountEachNumberAndItsSeparation()
        w.Ui(Sub()
                 f.optSortNumber.Checked = True
                 f.opt36.Checked = True
                 Dim era As New List(Of Short())
                 ' 999 is more than any year holds, so Take keeps whole years; only 1983 is cut to
                 ' its first 64 draws.
                 For y As Short = 1976 To 1983
                     era.AddRange(Draws(y).Take(If(y = 1983, 64, 999)))
                 Next
                 ' 7S is a Short literal; drawn counts draws with 7 in any of the seven columns,
                 ' special only those with it in the special column.
                 Dim drawn = era.Where(Function(d) d.Contains(7S)).Count()
                 Dim special = era.Where(Function(d) d(6) = 7).Count()
                 Assert.StartsWith(drawn & "(" & special & ")", f.lblTotal7.Text)
                 ' Each draw adds seven numbers, so the three colour totals must sum to seven
                 ' times the number of draws.
                 Assert.Equal(era.Count * 7, CInt(f.lblRed.Text) + CInt(f.lblGreen.Text) + CInt(f.lblBlue.Text))
                 ' A number's picture lists every draw that holds it.
                 MainWindow.Raise(f.imgBall7)
                 Assert.StartsWith("有 07 的期數", f.rtbTotal.Text)
                 MainWindow.Raise(f.imgBall7)

                 ' The separation column counts the draws since each number was last seen, from 2024.
                 Dim recent = Draws(2024).Concat(Draws(2025)).Concat(Draws(2026)).ToList()
                 ' Draws since 7 was last seen: if it was in the very last draw the index is Count
                 ' - 1 and the gap 0; if it never appears, FindLastIndex gives -1 and the gap is
                 ' Count.
                 Dim gap = recent.Count - 1 - recent.FindLastIndex(Function(d) d.Contains(7S))
                 Assert.EndsWith(vbNewLine & gap, f.lblTotal7.Text)
                 f.optSortSeparate.Checked = True
                 ' Column 3 holds the separation count; after sorting by it, rows 1 to 49 must not
                 ' rise.
                 Dim counts = CType(MainWindow.Field(f, "numberTotalCount"), Short(,))
                 For i = 1 To 48
                     Assert.True(counts(i, 3) >= counts(i + 1, 3))
                 Next
                 ' Put back so later tests see numbers in their usual order.
                 f.optSortNumber.Checked = True
             End Sub)
    End Sub

    <Fact>
    Public Sub NextDrawAnalysis_RatesEveryNumberAndPicksOnClick()
        w.Ui(Sub()
                 ' Clears every pick, so the one ball picked below makes the total 1.
                 w.Pick()
                 ' Unticking then ticking forces CheckedChanged to run the analysis, since setting
                 ' Checked to the value it already has raises no event.
                 f.chkAnalysis1.Checked = False
                 f.chkAnalysis1.Checked = True
                 Assert.True(f.grpBelieve.Enabled)
                 Assert.StartsWith("頭獎分析結果 ( 根據", f.grpAnalysisResult.Text)
                 ' Column 0 holds a number and column 1 its rate, best rate first, so row 1 must
                 ' be at least row 49.
                 Dim p = CType(MainWindow.Field(f, "probabilityArray"), Double(,))
                 Assert.Equal(FormatPercent(p(1, 1), 2), f.lblAnalysis1.Text)
                 Assert.True(p(1, 1) >= p(49, 1))
                 ' Clicking the second picture picks the number ranked second, the one in p(2, 0).
                 MainWindow.Raise(f.imgAnalysis2)
                 Assert.True(f.BallsArray(CInt(p(2, 0))))
                 Assert.Equal("1", f.lblTotalBalls.Text)
                 f.chkAnalysis1.Checked = False
                 Assert.False(f.grpBelieve.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub Settings_PriceAndFilterComeFromTheRegistry()
        MainWindow.WithValue("", "ticketprice", "20",
            Sub() w.Ui(Sub()
                           ' loadSetting reads the registry again while the new price is in place.
                           f.loadSetting()
                           Assert.Equal(20S, f.chargeForTicket)
                           Assert.Equal("$20", f.lblTicketPrizeValue.Text)
                       End Sub))
        ' The nested calls unwind in reverse, each Finally restoring its own value even if the
        ' inner step fails.
        MainWindow.WithValue("\Filters", "activeFilter", "1",
            Sub() MainWindow.WithValue("\Filters", "(01)filterSum", "1",
            Sub() MainWindow.WithValue("\Filters", "(01)filterSumMin", "25",
            Sub() MainWindow.WithValue("\Filters", "(01)filterSumMax", "30",
            Sub() w.Ui(Sub()
                           w.Pick(1, 2, 3, 4, 5, 6, 7, 8)
                           ' The filter is on while full mode generates, then off again so later
                           ' tests are not filtered.
                           f.chkFilter.Checked = True
                           f.optFull.Checked = True
                           f.chkFilter.Checked = False
                           ' A six-subset of 1 to 8 sums to 36 minus the two balls left out, so it
                           ' is kept when that pair sums 6 to 11; {1,2,3,4,7,8} at 25 stays,
                           ' {1,2,3,4,5,6} at 21 goes.
                           Dim expected = Combos({1, 2, 3, 4, 5, 6, 7, 8}, 6).Where(Function(t) t.Sum() >= 25 And t.Sum() <= 30).ToList()
                           Assert.Equal(expected.Select(Function(t) String.Join(",", t)), w.Tickets().Select(Function(t) String.Join(",", t)))
                           Assert.StartsWith("六合彩複式", f.rtbResult.Text)
                       End Sub)))))
        ' Reloads after WithValue has restored the registry, since the form keeps the values it
        ' last read.
        w.Ui(Sub() f.loadSetting())
    End Sub

    <Fact>
    Public Sub Last20Draws_ShowsTheTwentyDrawsUpToTheLatest()
        w.Ui(Sub()
                 MainWindow.Raise(f.btnLast20Draws)
                 ' The button stays disabled while the window is open.
                 Assert.False(f.btnLast20Draws.Enabled)
                 Dim win = Application.OpenForms.OfType(Of frmLast20Draws)().Single()
                 Dim d2025 = Draws(2025)
                 ' Slot 20 is the newest draw and slot 1 the draw 19 before it, each titled
                 ' year/draw with a three-digit draw.
                 Assert.Equal("2025/" & d2025.Count.ToString("000"), win.drawTitle(20))
                 Assert.Equal("2025/" & (d2025.Count - 19).ToString("000"), win.drawTitle(1))
                 Assert.Equal(d2025.Last()(6), win.drawArray(20, 7))
                 ' A draw early in a year reaches back into the year before.
                 win.nudYear.Value = 2003
                 win.nudDraw.Value = 5
                 Assert.Equal("2002/" & (Draws(2002).Count - 14).ToString("000"), win.drawTitle(1))
                 Assert.Equal("2003/005", win.drawTitle(20))
                 win.Close()
                 ' Closing the window enables the button again.
                 Assert.True(f.btnLast20Draws.Enabled)
             End Sub)
    End Sub

    ' ---- rules the jobs rest on ----

    <Fact>
    Public Sub Loadpass_SortsCountsAndTakesTextRecordsFrom2024()
        w.Ui(Sub()
                 Dim sorted = Draws(2003)
                 Dim raw = Draws(2003, "NONSORT")
                 ' Data check: 2003 holds 117 draws.
                 Assert.Equal(117, sorted.Count)
                 For i = 0 To sorted.Count - 1
                     ' Sorting touches only the first six numbers; the special stays in column 7.
                     Assert.Equal(raw(i).Take(6).OrderBy(Function(x) x), sorted(i).Take(6))
                     Assert.Equal(raw(i)(6), sorted(i)(6))
                 Next
                 Assert.Empty(Draws(2010))
                 Dim records = GetType(frmMark6).GetField("lastestRecords", BindingFlags.NonPublic Or BindingFlags.Instance)
                 Dim old = records.GetValue(f)
                 Try
                     ' Year, draw number, then seven two-digit numbers; "|" ends a record and the
                     ' next one starts three characters later.
                     records.SetValue(f, "2026-002-45-03-30-12-07-21-40|  2010-001-01-02-03-04-05-06-07|")
                     Dim arr(157, 8) As Short
                     Dim n As Short
                     f.loadpass(2026, arr, n, "SORT")
                     ' n comes back as 2 and row 2 holds the text record.
                     Assert.Equal(2, n)
                     ' "45-03-30-12-07-21-40" gives main numbers sorted to 3, 7, 12, 21, 30, 45,
                     ' with 40 kept last as the special.
                     Assert.Equal(New Short() {3, 7, 12, 21, 30, 45, 40}, Enumerable.Range(1, 7).Select(Function(j) arr(2, j)))
                     ' The 2010 record in the text still adds nothing to 2010.
                     Assert.Empty(Draws(2010))
                 Finally
                     records.SetValue(f, old)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub CheckPrize_TopTiersUseThePrizeSettings()
        w.Ui(Sub()
                 w.Pick(11, 12, 13, 14, 15, 16)
                 ' Six picks make one ticket, so each check below tests exactly that ticket.
                 Assert.Single(w.Tickets())
                 ' Integers go into the boxes by implicit conversion to text.
                 Dim check = Sub(r As Integer())
                                 f.txtResult1.Text = r(0) : f.txtResult2.Text = r(1) : f.txtResult3.Text = r(2)
                                 f.txtResult4.Text = r(3) : f.txtResult5.Text = r(4) : f.txtResult6.Text = r(5) : f.txtResult7.Text = r(6)
                                 MainWindow.Raise(f.cmdCheck)
                             End Sub
                 check({16, 15, 14, 13, 12, 11, 40})
                 Assert.Equal("頭獎: 1", f.lbl1st.Text)
                 Assert.Equal("獎金$ " & FormatNumber(f.firstPrize, 0), f.lblWin.Text)
                 ' The check leaves the main result boxes in ascending order: the reversed entry
                 ' ends with 16 in box 6.
                 Assert.Equal("16", f.txtResult6.Text)
                 ' 5 main numbers plus the special 16: key 55, tier 2.
                 check({11, 12, 13, 14, 15, 40, 16})
                 Assert.Equal("頭獎: 0", f.lbl1st.Text)
                 Assert.Equal("二獎: 1", f.lbl2nd.Text)
                 Assert.Equal("獎金$ " & FormatNumber(f.secondPrize, 0), f.lblWin.Text)
                 ' 5 main numbers and no special: key 50, tier 3.
                 check({11, 12, 13, 14, 15, 40, 41})
                 Assert.Equal("三獎: 1", f.lbl3rd.Text)
                 Assert.StartsWith("利潤$", f.lblWinLose.Text)
                 check({1, 2, 3, 4, 5, 6, 7})
                 ' With no win the loss is one ticket's price.
                 Assert.Equal("損失$ " & FormatNumber(f.chargeForTicket, 0), f.lblWinLose.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CheckFilters_RejectWhatTheirSettingNames()
        w.Ui(Sub()
                 ' Same numbers both times, only the seventh argument changing from 21 to 22 flips
                 ' the result; "None" lets 22 pass.
                 Assert.True(f.checkfilterSum("1", 1, 2, 3, 4, 5, 6, 21, 279))
                 Assert.False(f.checkfilterSum("1", 1, 2, 3, 4, 5, 6, 22, 279))
                 Assert.True(f.checkfilterSum("None", 1, 2, 3, 4, 5, 6, 22, 279))
                 ' 1 to 6 sums to 21, an odd total; setting "1" accepts it and "2" rejects it.
                 Assert.False(f.checkfilterSumEvenOdd("2", 1, 2, 3, 4, 5, 6))
                 Assert.True(f.checkfilterSumEvenOdd("1", 1, 2, 3, 4, 5, 6))
                 ' 5, 6, 7 form a run of three; setting "3" rejects the ticket and "4" accepts it.
                 Assert.False(f.checkfilterSuccessive("3", 1, 5, 6, 7, 20, 30))
                 Assert.True(f.checkfilterSuccessive("4", 1, 5, 6, 7, 20, 30))
                 ' All six numbers are even; "3" rejects and "4" accepts.
                 Assert.False(f.checkfilterEvenOdd("3", 2, 4, 6, 10, 12, 40))
                 Assert.True(f.checkfilterEvenOdd("4", 2, 4, 6, 10, 12, 40))
                 ' Three of the numbers, 2, 3 and 5, are prime.
                 Assert.False(f.checkfilterPrimeCount("3", 2, 3, 5, 8, 9, 10))
                 Assert.True(f.checkfilterPrimeCount("4", 2, 3, 5, 8, 9, 10))
                 Assert.False(f.checkfilterMultiple("3", 3, 6, 9, 20, 30, 40))
                 ' Three numbers, 1, 11 and 21, end in 1.
                 Assert.False(f.checkfilterLastDigitCount("3", 1, 11, 21, 5, 6, 7))
                 Assert.True(f.checkfilterLastDigitCount("4", 1, 11, 21, 5, 6, 7))
                 ' On 12 December the day is 12 as well as the month.
                 f.nextDrawMonth = 12 : f.nextDrawDay = 12
                 Assert.False(f.checkfilterNextDrawDate("1", 1, 2, 3, 4, 5, 12, "DAY"))
                 ' Reset so later tests do not run against this month and day.
                 f.nextDrawMonth = 0 : f.nextDrawDay = 0
                 ' With the filter off every ticket passes.
                 f.chkFilter.Checked = False
                 Assert.True(f.checkfilterAll(1, 2, 3, 4, 5, 6))
             End Sub)
    End Sub
End Class
