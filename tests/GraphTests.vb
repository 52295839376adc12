Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports Project1

' The two graph windows, opened as the main window opens them: its buttons' Click handlers.
Public Class GraphTests

    ' Draws for 2026, in the text-record layout loadpass reads from Update.dat.
    Private Const Draws2026 As String =
        "2026 001 01 02 03 04 05 06 07|" & vbCrLf &
        "2026 002 01 02 10 11 12 13 14|" & vbCrLf &
        "2026 003 20 21 22 23 24 25 08|" & vbCrLf

    ''' <summary>
    ''' Invokes the protected Control.OnClick through reflection, which raises Click through every
    ''' handler joined to it, the way a user's click does; it works for any control and does not
    ''' need the main window to be shown.
    ''' </summary>
    Private Shared Sub Click(ByVal b As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(b, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Overwrites the main window's private lastestRecords string, the text records the graphs read
    ''' for the current year; each test here sets it before opening a graph, and the counts asserted
    ''' afterwards follow the records written, e.g. the three draws of Draws2026 give 63 pairs.
    ''' </summary>
    Private Shared Sub SetRecords(ByVal main As frmMark6, ByVal records As String)
        GetType(frmMark6).GetField("lastestRecords", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(main, records)
    End Sub

    ''' <summary>
    ''' Searches every nested control for the first one with that name and reads its text as an
    ''' integer; an empty label counts as 0, so a cell with no hits adds nothing to a sum, while a
    ''' missing name makes the (0) index throw and non-numeric text makes CInt throw.
    ''' </summary>
    Private Shared Function Num(ByVal f As Form, ByVal name As String) As Integer
        Dim t As String = f.Controls.Find(name, True)(0).Text
        Return If(t = "", 0, CInt(t))
    End Function

    ''' <summary>
    ''' Clicks the button, then takes the last form of type T in Application.OpenForms as the window
    ''' that click opened; the tests close each graph before opening the next, so only one of a type
    ''' is open at a time.
    ''' </summary>
    Private Shared Function OpenGraph(Of T As Form)(ByVal button As Control) As T
        Click(button)
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ' Draws from first to last (year and draw index) that contain n among their seven numbers.
    Private Shared Function Hits(ByVal main As frmMark6, ByVal n As Integer) As Integer
        ' loadpass fills rows 1 to count and columns 1 to 7 with one draw's seven numbers, the
        ' special one last; the same array is reused for every year.
        Dim rows(157, 8) As Short, count As Short, total As Integer
        For y As Short = 1976 To 2026
            main.loadpass(y, rows, count, "SORT")
            For i As Integer = 1 To count
                For c As Integer = 1 To 7
                    ' All seven columns are compared, so the special number counts as a hit like
                    ' the other six: a draw 01 02 03 04 05 06 07 adds one hit to each of 1 to 7.
                    If rows(i, c) = n Then total += 1
                Next
            Next
        Next
        Return total
    End Function

    ''' <summary>
    ''' Adds up the draw counts loadpass gives for each year from fromYear to toYear, both included;
    ''' the pair tests multiply it by 21 because seven numbers make 7 × 6 / 2 pairs.
    ''' </summary>
    Private Shared Function Draws(ByVal main As frmMark6, ByVal fromYear As Short, ByVal toYear As Short) As Integer
        Dim rows(157, 8) As Short, count As Short, total As Integer
        For y As Short = fromYear To toYear
            main.loadpass(y, rows, count, "SORT")
            total += count
        Next
        Return total
    End Function

    ''' <summary>
    ''' Reads the label lbl{a}_{b} for every a below b into t(a, b), 1176 cells in all; the lower
    ''' triangle, the diagonal and row and column 0 stay 0, so summing the whole array gives the
    ''' number of pairs. Labels are looked up among the group box's own controls only, and
    ''' ToDictionary throws if two share a name.
    ''' </summary>
    Private Shared Function PairTable(ByVal f As frmTwoInSameDraw) As Integer(,)
        Dim t(49, 49) As Integer
        Dim byName = f.grpTwoInSameDraw.Controls.Cast(Of Control)().ToDictionary(Function(c) c.Name)
        For a As Integer = 1 To 48
            For b As Integer = a + 1 To 49
                Dim text As String = byName("lbl" & a & "_" & b).Text
                t(a, b) = If(text = "", 0, CInt(text))
            Next
        Next
        Return t
    End Function

    Private Shared Function PairSum(ByVal f As frmTwoInSameDraw) As Integer
        ' Flattens the 50 × 50 table and sums it; only cells with a below b hold counts, so each
        ' pair is counted once.
        Return PairTable(f).Cast(Of Integer)().Sum()
    End Function

    <Fact>
    Public Sub SeperateGraph_OpensFromMainWindow_CountsAndReenablesButton()
        Using main As New frmMark6()
            Dim g = OpenGraph(Of frmSeperateGraph)(main.btnSeperateGraph)
            ' Opening a graph disables the button that opened it until the graph closes, which the
            ' test checks again at the end.
            Assert.False(main.btnSeperateGraph.Enabled)
            Assert.True(g.Visible)
            Assert.StartsWith("49 時期 相隔期數統計 (最多相隔", g.grpSeperateGraph.Text)
            Dim sum49 As Integer = Enumerable.Range(0, 84).Sum(Function(i) Num(g, "lblSum" & i))
            Assert.True(sum49 > 0)

            g.optALL.Checked = True
            Assert.StartsWith("1976-" & Date.Today.Year & " 相隔期數統計 (最多相隔", g.grpSeperateGraph.Text)
            ' The all-years range takes the draws since 1976 instead of the range the default
            ' title names, and the test expects strictly more gaps to end in it.
            Assert.True(Enumerable.Range(0, 84).Sum(Function(i) Num(g, "lblSum" & i)) > sum49)

            g.Close()
            Assert.True(main.btnSeperateGraph.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TwoInSameDraw_OpensFromMainWindow_CountsAndReenablesButton()
        Using main As New frmMark6()
            Dim g = OpenGraph(Of frmTwoInSameDraw)(main.btnTwoInSameDraw)
            Assert.False(main.btnTwoInSameDraw.Enabled)
            Assert.Equal("全時期 同期開出次數", g.grpTwoInSameDraw.Text)
            ' Seven numbers a draw give 21 pairs.
            Assert.Equal(21 * Draws(main, 1976, 2026), PairSum(g))

            ' The year is set first and the one-year option checked after; the title and the count
            ' then name 2003.
            g.nudCountTotal.Value = 2003
            g.btnOneYear.Checked = True
            Assert.Equal("2003年 同期開出次數", g.grpTwoInSameDraw.Text)
            Assert.Equal(21 * Draws(main, 2003, 2003), PairSum(g))

            g.Close()
            Assert.True(main.btnTwoInSameDraw.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SeperateGraph_GapIsTheNumberOfDrawsBetweenTwoHits()
        Using main As New frmMark6()
            ' Number 1 in draw 1 only, then in draws 1, 2 and 4: the later hits add gap 0
            ' (back to back) and gap 1 (one draw between); number 30 is drawn in neither.
            SetRecords(main, "2026 001 01 02 03 04 05 06 07|" & vbCrLf)
            ' Baseline with number 1 drawn once in 2026; the cells of rows 1 and 30 and the sum
            ' row are kept to compare with the second run.
            Dim g = OpenGraph(Of frmSeperateGraph)(main.btnSeperateGraph)
            ' Each number has 15 gap cells, lbl{n}_0 to lbl{n}_14.
            Dim before = Enumerable.Range(0, 15).Select(Function(c) Num(g, "lbl1_" & c)).ToArray()
            Dim other = Enumerable.Range(0, 15).Select(Function(c) Num(g, "lbl30_" & c)).ToArray()
            Dim gaps As Integer = Enumerable.Range(0, 84).Sum(Function(i) Num(g, "lblSum" & i))
            g.Close()

            SetRecords(main, "2026 001 01 02 03 04 05 06 07|" & vbCrLf & "2026 002 01 08 09 10 11 12 13|" & vbCrLf &
                             "2026 003 14 15 16 17 18 19 20|" & vbCrLf & "2026 004 01 21 22 23 24 25 26|" & vbCrLf)
            g = OpenGraph(Of frmSeperateGraph)(main.btnSeperateGraph)
            Assert.Equal(before(0) + 1, Num(g, "lbl1_0"))
            Assert.Equal(before(1) + 1, Num(g, "lbl1_1"))
            ' Columns 2 to 14 of number 1 must be unchanged, so the two new hits land only in
            ' columns 0 and 1.
            Assert.Equal(before.Skip(2), Enumerable.Range(2, 13).Select(Function(c) Num(g, "lbl1_" & c)))
            Assert.Equal(other, Enumerable.Range(0, 15).Select(Function(c) Num(g, "lbl30_" & c)))
            ' Each of the 21 numbers drawn in draws 2 to 4 ends one gap in the whole-table row.
            Assert.Equal(gaps + 21, Enumerable.Range(0, 84).Sum(Function(i) Num(g, "lblSum" & i)))
            g.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SeperateGraph_AllYears_EveryHitEndsOneGapInItsRowAndInTheSums()
        Using main As New frmMark6()
            Dim g = OpenGraph(Of frmSeperateGraph)(main.btnSeperateGraph)
            g.optALL.Checked = True
            Dim total As Integer
            For n As Integer = 1 To 49
                ' A number's 15 cells must add up to every time it was drawn since 1976, special
                ' included, so each appearance lands in exactly one column.
                Dim row As Integer = Enumerable.Range(0, 15).Sum(Function(c) Num(g, "lbl" & n & "_" & c))
                Assert.Equal(Hits(main, n), row)
                total += row
            Next
            ' Only columns 0 to 13 are compared with their sum cell; each must equal that column's
            ' total over all 49 numbers.
            For c As Integer = 0 To 13
                Assert.Equal(Enumerable.Range(1, 49).Sum(Function(n) Num(g, "lbl" & n & "_" & c)), Num(g, "lblSum" & c))
            Next
            Assert.Equal(total, Enumerable.Range(0, 84).Sum(Function(i) Num(g, "lblSum" & i)))
            g.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TwoInSameDraw_OneYear_PairsEveryTwoOfSevenNumbersOnceAndMarksTheMost()
        Using main As New frmMark6()
            SetRecords(main, Draws2026)
            Dim g = OpenGraph(Of frmTwoInSameDraw)(main.btnTwoInSameDraw)
            g.nudCountTotal.Value = 2026
            g.btnOneYear.Checked = True
            Dim t = PairTable(g)
            Assert.Equal(63, t.Cast(Of Integer)().Sum())
            ' 1 and 2 share draws 1 and 2; the special number 7 pairs with the six others.
            Assert.Equal(2, t(1, 2))
            ' Pair 1-2 is the only one at 2, the highest count in the table, and the test expects
            ' its label in red; pair 6-7, at 1, stays black.
            Assert.Equal(Color.Red, g.lbl1_2.ForeColor)
            Assert.Equal(1, t(6, 7))
            Assert.Equal(Color.Black, g.lbl6_7.ForeColor)
            ' A special number below the others is still filed under the smaller number.
            Assert.Equal(1, t(8, 20))
            Assert.Equal(0, t(1, 8))
            g.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TwoInSameDraw_Eras_SplitAllDrawsExactlyOnce()
        Using main As New frmMark6()
            Dim g = OpenGraph(Of frmTwoInSameDraw)(main.btnTwoInSameDraw)
            Dim all = PairTable(g)
            Dim sum(49, 49) As Integer
            ' Each era option in turn; the six tables are added cell by cell into sum.
            For Each opt In {g.opt36, g.opt40, g.opt42, g.opt45, g.opt47, g.opt49}
                opt.Checked = True
                Dim t = PairTable(g)
                If opt Is g.opt36 Then
                    ' Draws up to 64 of 1983 hold only numbers 1 to 36.
                    Assert.Equal(0, Enumerable.Range(1, 49).Sum(Function(a) Enumerable.Range(37, 13).Sum(Function(b) t(a, b))))
                End If
                For a As Integer = 1 To 49
                    For b As Integer = 1 To 49
                        sum(a, b) += t(a, b)
                    Next
                Next
            Next
            ' Comparing the flattened arrays cell by cell shows each draw of the all-time table
            ' falls in exactly one era: a draw in two eras or in none would make some cell differ.
            Assert.Equal(all.Cast(Of Integer)(), sum.Cast(Of Integer)())
            g.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TwoInSameDraw_LastDraws_CountsExactlyTheLastN()
        Using main As New frmMark6()
            SetRecords(main, Draws2026)
            Dim g = OpenGraph(Of frmTwoInSameDraw)(main.btnTwoInSameDraw)
            ' The last 2 draws of Draws2026 are draws 2 and 3: 42 pairs, pair 1-2 once (draw 2),
            ' and pair 3-4 none since it is only in draw 1.
            g.nudLastSomething.Value = 2
            g.btnLastSomething.Checked = True
            Assert.Equal("近2期 同期開出次數", g.grpTwoInSameDraw.Text)
            Dim t = PairTable(g)
            Assert.Equal(42, t.Cast(Of Integer)().Sum())
            Assert.Equal(1, t(1, 2))
            Assert.Equal(0, t(3, 4))
            ' Going back past the start of the year takes the rest from the years before.
            g.nudLastSomething.Value = 3 + 5
            g.btnLastSomething.Checked = True
            ' 3 draws from 2026 and 5 from the years before make 8 × 21 = 168 pairs.
            Assert.Equal(21 * 8, PairSum(g))
            g.Close()
        End Using
    End Sub

End Class
