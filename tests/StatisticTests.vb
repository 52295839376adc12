Imports System.Windows.Forms
Imports Project1

''' <summary>
''' The statistic windows that frmFilter opens: each reads every draw through frmMark6.loadpass,
''' counts one property and shows it on its labels. Expected values are counted here from the same
''' loaded draws.
''' </summary>
Public Class StatisticTests

    ' The main window as its Load leaves the ball images; the expiry check in Load is not run.
    Private Shared Function NewMain() As frmMark6
        Dim m As New frmMark6()
        m.imageButtonOn = m.ImageStyle1On
        m.imageButtonOff = m.ImageStyle1Off
        Return m
    End Function

    ' Every loaded draw from 1976 to 2026, sorted as the windows load them: year, draw, n1..n7.
    Private Shared Function Draws(ByVal m As frmMark6) As List(Of Short())
        ' Each row holds year, position within that year, then the seven loaded numbers, so d(2)
        ' to d(7) are the six main numbers and d(8) the seventh. The year's rows are read from 1
        ' to n; rows left in arr from an earlier, longer year are never read. Draws run in year
        ' order and then load order, so runs counted later cross year boundaries.
        Dim list As New List(Of Short())
        Dim arr(157, 8) As Short
        Dim n As Short
        For y As Short = 1976 To 2026
            m.loadpass(y, arr, n, "SORT")
            For d As Short = 1 To n
                list.Add(New Short() {y, d, arr(d, 1), arr(d, 2), arr(d, 3), arr(d, 4), arr(d, 5), arr(d, 6), arr(d, 7)})
            Next
        Next
        Return list
    End Function

    ' Shows the window the way frmFilter does; the statistic its Load posts runs at the next
    ' message pump. The panels are hidden so the run is not slowed by repainting hundreds of
    ' labels per draw; the buttons stay.
    Private Shared Sub Run(ByVal f As Form)
        ' Only top-level controls are hidden. Labels inside them keep their Text, and Lbl still
        ' finds them because Find searches all children.
        For Each c As Control In f.Controls
            If Not TypeOf c Is Button Then c.Visible = False
        Next
        f.Show()
        ' A single pump is expected to run the posted statistic to its end, so the labels hold
        ' final values once Run returns.
        Application.DoEvents()
    End Sub

    Private Shared Function Lbl(ByVal f As Form, ByVal name As String) As Label
        ' Find returns an empty array when no control has that name, so (0) throws and a missing
        ' label fails the test.
        Return CType(f.Controls.Find(name, True)(0), Label)
    End Function

    <Fact>
    Public Sub SumStatistic_CountsEachSumAndLastDigit()
        Dim m = NewMain()
        Dim flt As New frmFilter()
        Dim f As New frmSumStatistic()
        f.Instance1(m)
        f.Instance2(flt)
        Run(f)

        ' Six distinct numbers of at most 49 sum to between 21 (1+2+...+6) and 279 (44+45+...+49),
        ' so index 280 is never reached.
        Dim count(280) As Integer
        Dim digit(9) As Integer
        For Each d In Draws(m)
            Dim s = d(2) + d(3) + d(4) + d(5) + d(6) + d(7)
            count(s) += 1
            digit(s Mod 10) += 1
        Next
        For s = 21 To 279
            Assert.Equal(CStr(count(s)), Lbl(f, "lblSum" & s).Text)
        Next
        For k = 0 To 9
            Assert.Equal(CStr(digit(k)), Lbl(f, "lblSum_" & k).Text)
        Next
        ' Range(21, 259) covers 21 through 279. Only sums that occurred count, so max and min are
        ' the extreme sums actually drawn.
        Dim used = Enumerable.Range(21, 259).Where(Function(s) count(s) > 0).ToList()
        Assert.Equal("最高總和記錄: " & used.Max(), f.lblMax.Text)
        Assert.Equal("最低總和記錄: " & used.Min(), f.lblMin.Text)
        Assert.StartsWith("計算完成!", f.rtbStatistic.Text)
        ' The filter window is disabled while a statistic window is open. Closing the window
        ' re-enables both the filter and the button that opened it.
        Assert.False(flt.Enabled)
        f.Close()
        Assert.True(flt.Enabled)
        Assert.True(flt.btnSumStatistic.Enabled)
    End Sub

    <Fact>
    Public Sub SumStatistic_MarksTheMostFrequentSumsRedAndTotalsTenSumBands()
        Dim m = NewMain()
        Dim f As New frmSumStatistic()
        f.Instance1(m)
        f.Instance2(New frmFilter())
        Run(f)

        ' Index 0 of counts is sum 21, so a sum s sits at s - 21.
        Dim counts = Enumerable.Range(21, 259).Select(Function(s) CInt(Lbl(f, "lblSum" & s).Text)).ToList()
        Dim top = counts.Max()
        Assert.Equal("最多出現次數: " & top, f.lblMaxCount.Text)
        For s = 21 To 279
            Dim l = Lbl(f, "lblSum" & s)
            ' Every sum whose count ties the top count is expected red, not just the first.
            Assert.Equal(If(CInt(l.Text) = top, Drawing.Color.Red, Drawing.Color.Black), l.ForeColor)
        Next
        ' Band 271_279 holds nine sums, every other band ten.
        For lo = 21 To 271 Step 10
            ' For lo = 31, hi = 40 and Skip(10).Take(10) adds sums 31 to 40. For lo = 271, Take(9)
            ' adds 271 to 279.
            Dim hi = If(lo = 271, 279, lo + 9)
            Dim band = counts.Skip(lo - 21).Take(hi - lo + 1).Sum()
            Assert.Equal(CStr(band), Lbl(f, "lblSum" & lo & "_" & hi).Text)
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub SumStatistic_CancelStopsTheRunAndSaysSo()
        Dim m = NewMain()
        Dim f As New frmSumStatistic()
        f.Instance1(m)
        f.Instance2(New frmFilter())
        ' The Cancel button is clicked while the first draw of 1977 is shown.
        AddHandler f.grpSource.TextChanged, Sub()
                                                ' This fires on every caption change. Only the first
                                                ' 1977 caption clicks Cancel, while the run is still
                                                ' inside the pump started by Run.
                                                If f.grpSource.Text = "1977年001期" Then f.cmdCancel.PerformClick()
                                            End Sub
        Run(f)

        Dim in1976 = Draws(m).Where(Function(d) d(0) = 1976).Count()
        Dim counted = Enumerable.Range(21, 259).Sum(Function(s) CInt(Lbl(f, "lblSum" & s).Text))
        ' The draw on screen when Cancel was clicked is expected to be counted too, hence the
        ' extra one.
        Assert.Equal(in1976 + 1, counted)
        Assert.StartsWith("計算被取消了...", f.rtbStatistic.Text)
        Assert.Contains("1977年001期", f.rtbStatistic.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TwoPartSumDiff_CountsHighHalfMinusLowHalf()
        Dim m = NewMain()
        Dim flt As New frmFilter()
        Dim f As New frm2PartSumDiff()
        f.Instance1(m)
        f.Instance2(flt)
        Run(f)

        Dim count(140) As Integer
        For Each d In Draws(m)
            ' The numbers are sorted, so the top three always outweigh the bottom three. Six
            ' consecutive numbers give the minimum 9, and 47+48+49 minus 1+2+3 gives the maximum
            ' 138.
            count((d(5) + d(6) + d(7)) - (d(2) + d(3) + d(4))) += 1
        Next
        For k = 9 To 138
            Assert.Equal(CStr(count(k)), Lbl(f, "lblDistance" & k).Text)
        Next
        ' Bands: 1_10 holds 9 and 10, 131_140 holds 131 to 138.
        For lo = 1 To 131 Step 10
            ' Bands are clipped to 9..138. For lo = 1 this is Range(9, 2), sums 9 and 10. For lo =
            ' 131 it is Range(131, 8). The label name still uses lo + 9, as in lblDistance131_140.
            Dim band = Enumerable.Range(Math.Max(lo, 9), Math.Min(lo + 9, 138) - Math.Max(lo, 9) + 1).Sum(Function(k) count(k))
            Assert.Equal(CStr(band), Lbl(f, "lblDistance" & lo & "_" & (lo + 9)).Text)
        Next
        Dim used = Enumerable.Range(9, 130).Where(Function(k) count(k) > 0).ToList()
        Assert.Equal("最高相距紀錄: " & used.Max(), f.lblMax.Text)
        Assert.Equal("最低相距紀錄: " & used.Min(), f.lblMin.Text)
        ' The expected sentence depends on whether a difference of 9 ever occurred.
        Assert.Contains(If(count(9) = 0, "未有頭尾段總和相距9出現過!", "有" & count(9) & "次頭尾段總和相距9出現過!"), f.rtbStatistic.Text)
        f.Close()
        Assert.True(flt.Enabled)
        Assert.True(flt.btn2PartSumDiffStatistic.Enabled)
    End Sub

    Private Shared Function RunHeadTail(ByVal m As frmMark6, ByVal flt As frmFilter, ByVal compareType As String, ByVal button As Button) As frmHeadTail
        Dim f As New frmHeadTail()
        f.Instance1(m)
        f.Instance2(flt)
        ' compareType chooses which statistic the shared frmHeadTail computes. buttonToResume is
        ' the button expected back on after Close.
        f.compareType = compareType
        f.buttonToResume = button
        ' The button is disabled here, as frmFilter would do, so the later Enabled assertion shows
        ' that the window turned it back on.
        button.Enabled = False
        Run(f)
        Return f
    End Function

    <Fact>
    Public Sub HeadTail_CountsTailMinusHead()
        Dim m = NewMain()
        Dim flt As New frmFilter()
        Dim f = RunHeadTail(m, flt, "有頭尾號碼相距5出現過嗎?", flt.btnHeadTailStatistic)

        Dim count(50) As Integer
        For Each d In Draws(m)
            ' For sorted distinct numbers, highest minus lowest is at least 5, so index 0 is never
            ' used.
            count(d(7) - d(2)) += 1
        Next
        For k = 1 To 50
            Assert.Equal(CStr(count(k)), Lbl(f, "lblDistance" & k).Text)
        Next
        For lo = 1 To 41 Step 10
            ' Five bands of ten: 1_10, 11_20, up to 41_50.
            Assert.Equal(CStr(Enumerable.Range(lo, 10).Sum(Function(k) count(k))), Lbl(f, "lblDistance" & lo & "_" & (lo + 9)).Text)
        Next
        Assert.Contains(If(count(5) = 0, "未有頭尾相距5出現過!", "有" & count(5) & "次頭尾相距5出現過!"), f.rtbStatistic.Text)
        f.Close()
        Assert.True(flt.Enabled)
        Assert.True(flt.btnHeadTailStatistic.Enabled)
    End Sub

    <Fact>
    Public Sub HeadTail_CountsThreePairGapSum()
        Dim m = NewMain()
        Dim flt As New frmFilter()
        Dim f = RunHeadTail(m, flt, "有三段相距總和3出現過嗎?", flt.btnThreePartDiffSumStatistic)

        Dim count(50) As Integer
        For Each d In Draws(m)
            ' Each gap is at least 1, so the sum is at least 3. It is at most the span minus the
            ' two middle gaps, 48 - 2 = 46, so it fits in count(50).
            count((d(3) - d(2)) + (d(5) - d(4)) + (d(7) - d(6))) += 1
        Next
        For k = 1 To 50
            Assert.Equal(CStr(count(k)), Lbl(f, "lblDistance" & k).Text)
        Next
        Dim used = Enumerable.Range(1, 50).Where(Function(k) count(k) > 0).ToList()
        Assert.Equal("最高相距記錄: " & used.Max(), f.lblMax.Text)
        Assert.Equal("最低相距記錄: " & used.Min(), f.lblMin.Text)
        f.Close()
        Assert.True(flt.btnThreePartDiffSumStatistic.Enabled)
    End Sub

    ' Runs of one kind, each ended by a draw of the other kind; histogram capped at 15 and the
    ' longest run, the open last run included.
    Private Shared Sub Runs(ByVal kinds As List(Of Boolean), ByVal kind As Boolean, ByRef hist() As Integer, ByRef longest As Integer)
        ' ReDim gives the caller a fresh zeroed array of 16 slots; slot 0 is unused. The last run
        ' is left open, so it reaches longest but never the histogram. For T,T,F,T with kind True,
        ' hist(2) gets 1, the final single T adds nothing, and longest is 2.
        ReDim hist(15)
        longest = 0
        Dim cur = 0
        For Each k In kinds
            If k = kind Then
                cur += 1
                longest = Math.Max(longest, cur)
            Else
                ' Runs of 15 or more all land in slot 15.
                If cur > 0 Then hist(Math.Min(cur, 15)) += 1
                cur = 0
            End If
        Next
    End Sub

    Private Shared Function Run15(ByVal m As frmMark6, ByVal compareType As String, ByVal button As Button) As frm15Statistic
        Dim f As New frm15Statistic()
        f.Instance1(m)
        f.Instance2(New frmFilter())
        f.compareType = compareType
        ' Unlike the other helpers, the button is not disabled first.
        f.buttonToResume = button
        Run(f)
        Return f
    End Function

    ' The small/large line moves with the number of balls: 36 (to 1983 draw 64), 40 (to 1987
    ' draw 78), 42 (to 1990 draw 7), 45 (to 1996 draw 45), 47 (to 2002 draw 52), then 49.
    Private Shared Function IsSmall(ByVal d As Short()) As Boolean
        Dim y = d(0), n = d(1)
        Dim s = d(2) + d(3) + d(4) + d(5) + d(6) + d(7)
        Dim line As Integer
        ' n is the draw's position within its year as loaded, so n < 65 means up to draw 64 of
        ' 1983.
        If y <= 1982 OrElse (y = 1983 AndAlso n < 65) Then
            line = 111
        ElseIf y <= 1986 OrElse (y = 1987 AndAlso n < 79) Then
            line = 123
        ElseIf y <= 1989 OrElse (y = 1990 AndAlso n < 8) Then
            line = 129
        ElseIf y <= 1995 OrElse (y = 1996 AndAlso n < 46) Then
            line = 138
        ElseIf y <= 2001 OrElse (y = 2002 AndAlso n < 53) Then
            line = 144
        Else
            ' For example, a 2003 draw summing 150 counts as small because it is below 151.
            line = 151
        End If
        ' A sum equal to the line counts as large.
        Return s < line
    End Function

    <Fact>
    Public Sub Successive15_CountsRunsOfSmallAndLargeSums()
        Dim m = NewMain()
        Dim btn As New Button()
        Dim f = Run15(m, "連續總和大小統計", btn)

        ' The same IsSmall rule drives the expected values for both the run window and the plain
        ' count window below.
        Dim kinds = Draws(m).Select(Function(d) IsSmall(d)).ToList()
        Dim hs() As Integer = Nothing, hl() As Integer = Nothing, ls, ll As Integer
        Runs(kinds, True, hs, ls)
        Runs(kinds, False, hl, ll)
        Assert.Equal("最高連續小記錄: " & ls, f.lblA.Text)
        Assert.Equal("最高連續大記錄: " & ll, f.lblB.Text)
        For k = 1 To 15
            ' The first column holds runs of small sums and the "_2" column runs of large sums,
            ' both of length k.
            Assert.Equal(CStr(hs(k)), Lbl(f, "lblSum" & k).Text)
            Assert.Equal(CStr(hl(k)), Lbl(f, "lblSum" & k & "_2").Text)
        Next
        Assert.Equal("計算完成!", f.rtbStatistic.Text)
        f.Close()
        Assert.True(btn.Enabled)
    End Sub

    <Fact>
    Public Sub Successive15_CountsRunsOfEvenAndOddSums()
        Dim m = NewMain()
        Dim f = Run15(m, "連續總和雙單統計", New Button())

        ' True stands for an even sum, so the first histogram holds even runs and the second holds
        ' odd runs.
        Dim kinds = Draws(m).Select(Function(d) (d(2) + d(3) + d(4) + d(5) + d(6) + d(7)) Mod 2 = 0).ToList()
        Dim he() As Integer = Nothing, ho() As Integer = Nothing, le, lo As Integer
        Runs(kinds, True, he, le)
        Runs(kinds, False, ho, lo)
        Assert.Equal("最高連續雙記錄: " & le, f.lblA.Text)
        Assert.Equal("最高連續單記錄: " & lo, f.lblB.Text)
        For k = 1 To 15
            Assert.Equal(CStr(he(k)), Lbl(f, "lblSum" & k).Text)
            Assert.Equal(CStr(ho(k)), Lbl(f, "lblSum" & k & "_2").Text)
        Next
        ' The top count is taken across both columns, lengths 1 to 15.
        Dim top = Enumerable.Range(1, 15).Max(Function(k) Math.Max(he(k), ho(k)))
        Assert.Equal("最多出現次數: " & top, f.lblMaxCount.Text)
        f.Close()
    End Sub

    ' Shows frmYesNoStatistic and pumps messages until its worker reports the end.
    Private Shared Function RunYesNo(ByVal m As frmMark6, ByVal flt As frmFilter, ByVal compareType As String, ByVal button As Button) As frmYesNoStatistic
        Dim f As New frmYesNoStatistic()
        f.Instance1(m)
        f.Instance2(flt)
        f.compareType = compareType
        f.buttonToResume = button
        button.Enabled = False
        Run(f)
        ' This window finishes on a worker, so one pump is not enough. Messages keep being pumped
        ' so progress updates can reach the label, with a 60 second limit.
        Dim until = DateTime.Now.AddSeconds(60)
        Do Until f.lblProgress.Text.StartsWith("計算完成!") OrElse DateTime.Now > until
            Application.DoEvents()
            ' The short sleep keeps the wait from spinning the processor between pumps.
            Threading.Thread.Sleep(5)
        Loop
        ' When the limit passes without the finished text, this assertion fails the test.
        Assert.StartsWith("計算完成!", f.lblProgress.Text)
        Return f
    End Function

    <Fact>
    Public Sub YesNo_CountsSmallAndLargeSums()
        Dim m = NewMain()
        Dim flt As New frmFilter()
        Dim f = RunYesNo(m, flt, "總和大小統計", flt.btnLargeSmallStatistic)

        Dim kinds = Draws(m).Select(Function(d) IsSmall(d)).ToList()
        Dim h() As Integer = Nothing, longestSmall, longestLarge As Integer
        Runs(kinds, True, h, longestSmall)
        ' h is reused because only the longest run is checked here.
        Runs(kinds, False, h, longestLarge)
        Assert.Equal(CStr(kinds.Where(Function(k) k).Count()), f.lblA.Text)
        Assert.Equal(CStr(kinds.Where(Function(k) Not k).Count()), f.lblB.Text)
        Assert.StartsWith("總和小 (最多連續" & longestSmall & "期", f.grpA.Text)
        Assert.StartsWith("總和大 (最多連續" & longestLarge & "期", f.grpB.Text)
        f.Close()
        Assert.True(flt.Enabled)
        Assert.True(flt.btnLargeSmallStatistic.Enabled)
    End Sub

    <Fact>
    Public Sub YesNo_FirstChanceCountsDrawsTheFilterKeeps()
        Dim m = NewMain()
        Dim flt As New frmFilter()
        ' Only the sum rule is on: sums outside 100 to 110 are refused.
        flt.nudSumMax.Value = 110
        flt.nudSumMin.Value = 100
        ' Selecting optSum1 turns the sum rule on. The other filter rules are left at frmFilter's
        ' defaults.
        flt.optSum1.Checked = True
        Dim f = RunYesNo(m, flt, "這個過濾器設定以往中頭獎的機會?", flt.btnFirstChance)

        ' A draw is kept when its sum lies from 100 to 110 inclusive.
        Dim kept = Draws(m).Select(Function(d) d(2) + d(3) + d(4) + d(5) + d(6) + d(7)).Select(Function(s) s >= 100 AndAlso s <= 110).ToList()
        Dim h() As Integer = Nothing, longest As Integer
        Runs(kept, True, h, longest)
        Assert.Equal(CStr(kept.Where(Function(k) k).Count()), f.lblA.Text)
        Assert.Equal(CStr(kept.Where(Function(k) Not k).Count()), f.lblB.Text)
        Assert.StartsWith("有中頭獎 (最多連續" & longest & "期", f.grpA.Text)
        f.Close()
        Assert.True(flt.btnFirstChance.Enabled)
    End Sub

    <Fact>
    Public Sub YesNo_RepeatSumTakesTheDrawCountFromTheFilter()
        Dim m = NewMain()
        Dim flt As New frmFilter()
        flt.nudRepeatSumDraw.Value = 3
        Dim f = RunYesNo(m, flt, "這期數內有重複總和嗎?", flt.btnRepeatSumStatistic)

        Dim sums = Draws(m).Select(Function(d) d(2) + d(3) + d(4) + d(5) + d(6) + d(7)).ToList()
        Dim repeats = 0
        For i = 1 To sums.Count - 1
            ' This compares each sum with up to three sums before it. For i = 1 it checks sums(0),
            ' and for i = 5 it checks sums 2, 3 and 4. The first draw has nothing before it and is
            ' never judged, hence Count - 1 below.
            If sums.Skip(Math.Max(0, i - 3)).Take(Math.Min(3, i)).Contains(sums(i)) Then repeats += 1
        Next
        ' The caption carries the draw count read from nudRepeatSumDraw.
        Assert.Equal("近 3 期有重複總和嗎?", f.Text)
        Assert.Equal(CStr(repeats), f.lblA.Text)
        Assert.Equal(CStr(sums.Count - 1 - repeats), f.lblB.Text)
        f.Close()
        Assert.True(flt.btnRepeatSumStatistic.Enabled)
    End Sub
End Class
