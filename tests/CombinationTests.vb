Imports System.Windows.Forms
Imports Project1

' Smart ticket sets: picking a style on the main window fills ResultGenArray from the picked
' numbers through the Combination classes (shipped tables and computed sets alike), and every set
' must keep the guarantee its style button states: "a/b" means that if b of the picked numbers are
' drawn, at least one ticket holds a of them.
Public Class CombinationTests
    Implements IDisposable

    Private ReadOnly frm As New frmMark6()
    Private ReadOnly styles() As RadioButton

    Public Sub New()
        ' The style buttons raise CheckedChanged once the form has a handle.
        Dim h = frm.Handle
        styles = {frm.optStyle1, frm.optStyle2, frm.optStyle3, frm.optStyle4, frm.optStyle5, frm.optStyle6, frm.optStyle7, frm.optStyle8, frm.optStyle9}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
    End Sub

    ' Picks count numbers out of 1 to 49, different for each count.
    Private Shared Function Picks(ByVal count As Integer) As Integer()
        Dim rnd As New Random(count)
        Return Enumerable.Range(1, 49).OrderBy(Function(x) rnd.Next()).Take(count).OrderBy(Function(x) x).ToArray()
    End Function

    ' Ticks the numbers as the ball buttons do, then returns the style labels the window shows.
    Private Function Pick(ByVal numbers() As Integer) As String()
        Array.Clear(frm.BallsArray, 0, frm.BallsArray.Length)
        For Each b In numbers
            frm.BallsArray(b) = True
        Next
        frm.lblTotalBalls.Text = CStr(numbers.Length)
        GetType(frmMark6).GetMethod("changeAllButtonStyle", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm, New Object() {False})
        Return styles.Select(Function(s) s.Text).ToArray()
    End Function

    ' Checks style button s (1 to 9) and returns the tickets, rows 1 up to the first empty one as
    ' the window counts them; no ticket may stand after that row.
    Private Function Generate(ByVal s As Integer) As List(Of Byte())
        styles(s - 1).Checked = True
        Dim list As New List(Of Byte())
        Dim r As Integer = 1
        While frm.ResultGenArray(r, 1) <> 0
            list.Add(Enumerable.Range(1, 6).Select(Function(c) frm.ResultGenArray(r, c)).ToArray())
            r += 1
        End While
        For i As Integer = r To frm.ResultGenArray.GetUpperBound(0)
            Assert.Equal(0, CInt(frm.ResultGenArray(i, 1)))
        Next
        styles(s - 1).Checked = False
        Return list
    End Function

    ' "" when every drawn-subset of picks shares match numbers with a ticket, else what is wrong.
    Private Shared Function Broken(ByVal list As List(Of Byte()), ByVal picks() As Integer, ByVal label As String) As String
        Dim match As Integer = CInt(label.Split("/"c)(0)), drawn As Integer = CInt(label.Split("/"c)(1))
        Dim n As Integer = picks.Length
        Dim pos(255) As Integer
        For i As Integer = 0 To 255
            pos(i) = -1
        Next
        For i As Integer = 0 To n - 1
            pos(picks(i)) = i
        Next
        Dim bn(6)() As Integer
        For k As Integer = 0 To 6
            bn(k) = New Integer(n) {}
            For i As Integer = 0 To n
                bn(k)(i) = If(k = 0, 1, If(i = 0, 0, bn(k - 1)(i - 1) + bn(k)(i - 1)))
            Next
        Next
        ' Subsets are ranked as bn(1)(a0) + bn(2)(a1) + .. over ascending positions.
        Dim covered(bn(match)(n) - 1) As Boolean
        Dim p(5) As Integer
        For Each t In list
            For c As Integer = 0 To 5
                p(c) = pos(t(c))
                If p(c) < 0 Then Return "ticket " & String.Join(" ", t)
            Next
            Array.Sort(p)
            For c As Integer = 1 To 5
                If p(c) = p(c - 1) Then Return "ticket " & String.Join(" ", t)
            Next
            For Each s In Subsets(6, match)
                Dim r As Integer = 0
                For k As Integer = 0 To match - 1
                    r += bn(k + 1)(p(s(k)))
                Next
                covered(r) = True
            Next
        Next
        ' Depth-first over the drawn-subsets in ascending order, leaving a branch once it holds a
        ' covered match-subset (the newest position is always the largest).
        Dim d(6) As Integer
        Dim found As String = ""
        Dim walk As Action(Of Integer, Integer) = Nothing
        walk = Sub(depth As Integer, start As Integer)
                   If depth = drawn Then
                       found = "drawn " & String.Join(" ", d.Take(drawn).Select(Function(x) picks(x)))
                       Return
                   End If
                   Dim lower = If(depth >= match - 1, Subsets(depth, match - 1), Nothing)
                   For x As Integer = start To n - drawn + depth
                       Dim hit As Boolean = False
                       If lower IsNot Nothing Then
                           For Each s In lower
                               Dim r As Integer = bn(match)(x)
                               For k As Integer = 0 To match - 2
                                   r += bn(k + 1)(d(s(k)))
                               Next
                               If covered(r) Then hit = True : Exit For
                           Next
                       End If
                       If Not hit Then
                           d(depth) = x
                           walk(depth + 1, x + 1)
                           If found <> "" Then Return
                       End If
                   Next
               End Sub
        walk(0, 0)
        Return found
    End Function

    ' The k-subsets of the indices 0 .. n-1, ascending.
    Private Shared Function Subsets(ByVal n As Integer, ByVal k As Integer) As List(Of Integer())
        Dim list As New List(Of Integer())
        Dim a(k - 1) As Integer
        Dim fill As Action(Of Integer, Integer) = Nothing
        fill = Sub(i As Integer, start As Integer)
                   If i = k Then
                       list.Add(CType(a.Clone(), Integer()))
                       Return
                   End If
                   For x As Integer = start To n - k + i
                       a(i) = x
                       fill(i + 1, x + 1)
                   Next
               End Sub
        fill(0, 0)
        Return list
    End Function

    <Fact>
    Public Sub PickingAStyleFillsTheTicketListWithItsGuarantee()
        Dim numbers = Picks(16)
        Dim labels = Pick(numbers)
        Assert.Equal("5/5", labels(7))
        Dim list = Generate(8)
        Assert.NotEmpty(list)
        Assert.Equal("", Broken(list, numbers, labels(7)))
        ' The window packs the picks into Result(1 .. 16) in ascending order.
        Assert.Equal(numbers, frm.Result.Skip(1).Take(16).Select(Function(b) CInt(b)).ToArray())
    End Sub

    ' Every ball count and style the window offers with this label, shipped table or computed set.
    <Theory>
    <InlineData("3/3")>
    <InlineData("4/4")>
    <InlineData("5/5")>
    <InlineData("3/4")>
    <InlineData("4/5")>
    <InlineData("5/6")>
    <InlineData("3/5")>
    <InlineData("4/6")>
    <InlineData("3/6")>
    Public Sub EverySetKeepsTheGuaranteeItsStyleStates(ByVal label As String)
        Dim failures As New List(Of String)
        Dim tried As Integer = 0
        For n As Integer = 7 To 49
            Dim numbers = Picks(n)
            Dim labels = Pick(numbers)
            For s As Integer = 1 To 9
                If labels(s - 1) <> label Then Continue For
                Dim list = Generate(s)
                Dim b = Broken(list, numbers, label)
                If list.Count = 0 OrElse b <> "" Then failures.Add(n & " balls, style " & s & ": " & list.Count & " tickets " & b)
                tried += 1
            Next
        Next
        Assert.True(tried > 0)
        Assert.Empty(failures)
    End Sub
End Class
