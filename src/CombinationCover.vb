Option Strict Off
Option Explicit On
''' <summary>
''' Builds the ticket sets that the Combination classes hold no table for. A set for a ball count
''' and a guarantee "match if drawn" is a list of six-position tickets over Result(1) to
''' Result(balls): whenever drawn of the picked balls come up, at least one ticket holds match
''' of them or more. The set is made once per guarantee by a greedy covering and kept, so the
''' parts of a split set and later runs reuse it.
''' </summary>
Friend Module CombinationCover

    Private ReadOnly designs As New Dictionary(Of String, List(Of Byte()))
    ' The set and the rows it takes while its parts are being written.
    Private pendingSet As List(Of Byte())
    Private pendingRows() As Integer

    ''' <summary>
    ''' Writes part 'part' of 'parts' of the set into frm.ResultGenArray, taking the balls from
    ''' frm.Result. Part 1 works the set out; the tickets already standing in the array (a fixed
    ''' block of the same set) count as members, and the new tickets fill the empty rows from row 1,
    ''' the array growing when they need more rows than it has.
    ''' </summary>
    Friend Sub FillCover(ByVal frm As frmMark6, ByVal balls As Integer, ByVal match As Integer, ByVal drawn As Integer, ByVal part As Integer, ByVal parts As Integer)
        Dim r, k, c, last As Integer
        If part = 1 Then
            Dim pos(255) As Integer
            For k = 1 To balls
                pos(frm.Result(k)) = k
            Next k
            Dim fixedSet As New List(Of Byte())
            last = 0
            For r = 1 To UBound(frm.ResultGenArray, 1)
                If frm.ResultGenArray(r, 1) <> 0 Then
                    Dim f(5) As Byte
                    For c = 1 To 6
                        f(c - 1) = pos(frm.ResultGenArray(r, c))
                    Next c
                    fixedSet.Add(f)
                    last = r
                End If
            Next r
            Dim key As String = balls & "/" & match & "/" & drawn & "/" & fixedSet.Count
            If Not designs.TryGetValue(key, pendingSet) Then
                pendingSet = New CoverBuilder(balls, match, drawn).Build(fixedSet)
                designs(key) = pendingSet
            End If
            ReDim pendingRows(pendingSet.Count - 1)
            r = 1
            For k = 0 To pendingSet.Count - 1
                While r <= UBound(frm.ResultGenArray, 1) AndAlso frm.ResultGenArray(r, 1) <> 0
                    r = r + 1
                End While
                pendingRows(k) = r
                r = r + 1
            Next k
            If pendingSet.Count > 0 Then last = Math.Max(last, pendingRows(pendingSet.Count - 1))
            ' One empty row must follow the last ticket, as the caller counts up to it.
            If UBound(frm.ResultGenArray, 1) < last + 1 Then
                Dim bigger(last + 1, UBound(frm.ResultGenArray, 2)) As Byte
                Array.Copy(frm.ResultGenArray, bigger, frm.ResultGenArray.Length)
                frm.ResultGenArray = bigger
            End If
        End If
        For k = (part - 1) * pendingSet.Count \ parts To part * pendingSet.Count \ parts - 1
            For c = 1 To 6
                frm.ResultGenArray(pendingRows(k), c) = frm.Result(pendingSet(k)(c - 1))
            Next c
        Next k
    End Sub

    ''' <summary>
    ''' Greedy covering over positions 1 to balls. Each uncovered match-subset S carries w(S), the
    ''' number of drawn-subsets not yet hit that hold S. The next ticket starts from the S with the
    ''' largest w and grows one position at a time by the largest sum of w it adds, until every
    ''' drawn-subset shares match positions with some ticket. Inside, positions count from 0.
    ''' </summary>
    Private Class CoverBuilder
        Private ReadOnly v, t, m As Integer
        ' bc(k)(x) is x choose k; a set a(0) < .. < a(k-1) has the rank bc(1)(a(0)) + .. + bc(k)(a(k-1)).
        Private ReadOnly bc()() As Integer
        Private ReadOnly covered() As Boolean
        Private ReadOnly w() As Integer
        Private ReadOnly bucket()() As Integer
        Private ReadOnly bucketCount() As Integer
        Private top As Integer
        ' The drawn-subset being walked (ascending), the positions that may still join it at each
        ' level, and how many drawn-subsets holding the current match-subset are left to find.
        Private ReadOnly cur(7), idx(7), part(63) As Integer
        Private ReadOnly cand(7)() As Integer
        Private ReadOnly candCount(7) As Integer
        Private remaining As Integer
        ' comb(k)(n) lists the k-subsets of the indices 0 .. n-1, k indices each.
        Private ReadOnly comb(6)()() As Integer

        Public Sub New(ByVal balls As Integer, ByVal match As Integer, ByVal drawn As Integer)
            Dim i, k, n As Integer
            v = balls
            t = match
            m = drawn
            ReDim bc(6)
            For k = 0 To 6
                bc(k) = New Integer(v) {}
                For i = 0 To v
                    If k = 0 Then
                        bc(k)(i) = 1
                    ElseIf i > 0 Then
                        bc(k)(i) = bc(k - 1)(i - 1) + bc(k)(i - 1)
                    End If
                Next i
            Next k
            For k = 0 To 6
                comb(k) = New Integer(6)() {}
                For n = k To 6
                    Dim list As New List(Of Integer)
                    FirstComb(k)
                    Do
                        For i = 0 To k - 1
                            list.Add(idx(i))
                        Next i
                    Loop While NextOf(idx, k, n)
                    comb(k)(n) = list.ToArray()
                Next n
            Next k
            n = bc(t)(v)
            ReDim covered(n - 1)
            ReDim w(n - 1)
            For k = 0 To 7
                cand(k) = New Integer(v) {}
            Next k
            top = bc(m - t)(v - t)
            ReDim bucket(top)
            ReDim bucketCount(top)
            bucket(top) = New Integer(n - 1) {}
            For i = 0 To n - 1
                w(i) = top
                bucket(top)(i) = n - 1 - i
            Next i
            bucketCount(top) = n
        End Sub

        Public Function Build(ByVal fixedSet As List(Of Byte())) As List(Of Byte())
            Dim result As New List(Of Byte())
            Dim ticket(5) As Integer
            Dim i, n, x, best, bestX, gain, s As Integer
            For Each f As Byte() In fixedSet
                For i = 0 To 5
                    ticket(i) = f(i) - 1
                Next i
                Array.Sort(ticket)
                AddTicket(ticket)
            Next f
            Do
                s = PopLargest()
                If s < 0 Then Exit Do
                Unrank(s, ticket)
                For n = t To 5
                    best = -1
                    bestX = 0
                    For x = 0 To v - 1
                        If Array.IndexOf(ticket, x, 0, n) < 0 Then
                            gain = GainOf(ticket, n, x)
                            If gain > best Then
                                best = gain
                                bestX = x
                            End If
                        End If
                    Next x
                    ticket(n) = bestX
                    Array.Sort(ticket, 0, n + 1)
                Next n
                AddTicket(ticket)
                Dim b(5) As Byte
                For i = 0 To 5
                    b(i) = ticket(i) + 1
                Next i
                result.Add(b)
            Loop
            Return result
        End Function

        ' The uncovered match-subset with the largest w; stale bucket entries move down as met.
        Private Function PopLargest() As Integer
            Dim i As Integer
            While top > 0
                If bucketCount(top) = 0 Then
                    top = top - 1
                Else
                    i = bucket(top)(bucketCount(top) - 1)
                    If Not covered(i) AndAlso w(i) = top Then Return i
                    bucketCount(top) = bucketCount(top) - 1
                    If Not covered(i) AndAlso w(i) > 0 Then
                        If bucket(w(i)) Is Nothing Then bucket(w(i)) = New Integer(15) {}
                        If bucketCount(w(i)) > UBound(bucket(w(i))) Then Array.Resize(bucket(w(i)), 2 * bucketCount(w(i)))
                        bucket(w(i))(bucketCount(w(i))) = i
                        bucketCount(w(i)) = bucketCount(w(i)) + 1
                    End If
                End If
            End While
            Return -1
        End Function

        ' Sum of w over the uncovered match-subsets that x makes with the ascending a(0 .. n-1).
        Private Function GainOf(ByVal a() As Integer, ByVal n As Integer, ByVal x As Integer) As Integer
            Dim sum As Integer = 0
            Dim r As Integer
            Dim c() As Integer = comb(t - 1)(n)
            For k As Integer = 0 To c.Length - 1 Step t - 1
                r = RankWith(a, c, k, x)
                If Not covered(r) Then sum = sum + w(r)
            Next k
            Return sum
        End Function

        ' Marks the ticket's match-subsets covered, first taking every drawn-subset it newly hits
        ' off the w of the match-subsets that subset holds.
        Private Sub AddTicket(ByVal ticket() As Integer)
            Dim r, i As Integer
            Dim outer(7) As Integer
            For i = 0 To t - 1
                outer(i) = i
            Next i
            Do
                r = 0
                For i = 0 To t - 1
                    cur(i) = ticket(outer(i))
                    r = r + bc(i + 1)(cur(i))
                Next i
                If Not covered(r) Then
                    remaining = w(r)
                    ' When drawn equals match the only drawn-subset holding S is S itself.
                    If remaining > 0 AndAlso m > t Then
                        Dim c() As Integer = comb(t - 1)(t)
                        Dim cnt As Integer = 0
                        For x As Integer = 0 To v - 1
                            If Array.IndexOf(cur, x, 0, t) < 0 Then
                                Dim hit As Boolean = False
                                For k As Integer = 0 To c.Length - 1 Step t - 1
                                    If covered(RankWith(cur, c, k, x)) Then
                                        hit = True
                                        Exit For
                                    End If
                                Next k
                                If Not hit Then
                                    cand(0)(cnt) = x
                                    cnt = cnt + 1
                                    ' With one position to add, each candidate is a drawn-subset.
                                    If m = t + 1 Then
                                        candCount(0) = cnt
                                        Walk(t, 0, cnt - 1)
                                        If remaining <= 0 Then Exit For
                                    End If
                                End If
                            End If
                        Next x
                        candCount(0) = cnt
                        If m > t + 1 Then Walk(t, 0, 0)
                    End If
                    covered(r) = True
                End If
            Loop While NextOf(outer, t, 6)
        End Sub

        ' Walks the drawn-subsets that hold cur(0 .. n-1) and no covered match-subset, adding one
        ' of the candidates of this level from first on. Each candidate makes no covered
        ' match-subset with cur; the next level keeps those that make none with the added one too.
        Private Sub Walk(ByVal n As Integer, ByVal level As Integer, ByVal first As Integer)
            Dim x, y, i, j, k, r, ci, cnt As Integer
            Dim c() As Integer
            If n = m Then
                ' part(i * 8 + j) is what cur(j) adds to a rank in place i.
                For i = 0 To t - 1
                    For j = i To m - t + i
                        part(i * 8 + j) = bc(i + 1)(cur(j))
                    Next j
                Next i
                c = comb(t)(m)
                For k = 0 To c.Length - 1 Step t
                    r = 0
                    For i = 0 To t - 1
                        r = r + part(i * 8 + c(k + i))
                    Next i
                    w(r) -= 1
                Next k
                remaining = remaining - 1
                Return
            End If
            c = comb(t - 2)(n)
            For ci = first To candCount(level) - 1
                x = cand(level)(ci)
                cnt = 0
                If n + 1 < m Then
                    For cj As Integer = ci + 1 To candCount(level) - 1
                        y = cand(level)(cj)
                        Dim hit As Boolean = False
                        For k = 0 To c.Length - 1 Step t - 2
                            If covered(RankWith2(c, k, x, y)) Then
                                hit = True
                                Exit For
                            End If
                        Next k
                        If Not hit Then
                            cand(level + 1)(cnt) = y
                            cnt = cnt + 1
                        End If
                    Next cj
                    candCount(level + 1) = cnt
                End If
                If n + 1 = m OrElse cnt >= m - n - 1 Then
                    j = n
                    While j > 0 AndAlso cur(j - 1) > x
                        cur(j) = cur(j - 1)
                        j = j - 1
                    End While
                    cur(j) = x
                    Walk(n + 1, level + 1, 0)
                    For i = j To n - 1
                        cur(i) = cur(i + 1)
                    Next i
                    If remaining <= 0 Then Return
                End If
            Next ci
        End Sub

        ' Rank of cur(c(k)), .., cur(c(k+t-3)) with x and y, x below y.
        Private Function RankWith2(ByVal c() As Integer, ByVal k As Integer, ByVal x As Integer, ByVal y As Integer) As Integer
            Dim r As Integer = 0
            Dim belowX As Integer = 0, belowY As Integer = 0
            Dim e As Integer
            For i As Integer = 0 To t - 3
                e = cur(c(k + i))
                If e < x Then
                    r = r + bc(i + 1)(e)
                    belowX = belowX + 1
                    belowY = belowY + 1
                ElseIf e < y Then
                    r = r + bc(i + 2)(e)
                    belowY = belowY + 1
                Else
                    r = r + bc(i + 3)(e)
                End If
            Next i
            Return r + bc(belowX + 1)(x) + bc(belowY + 2)(y)
        End Function

        ' Rank of a(c(k)), .., a(c(k+t-2)) and x, from the ascending a.
        Private Function RankWith(ByVal a() As Integer, ByVal c() As Integer, ByVal k As Integer, ByVal x As Integer) As Integer
            Dim r As Integer = 0
            Dim below As Integer = 0
            Dim e As Integer
            For i As Integer = 0 To t - 2
                e = a(c(k + i))
                If e < x Then
                    r = r + bc(i + 1)(e)
                    below = below + 1
                Else
                    r = r + bc(i + 2)(e)
                End If
            Next i
            Return r + bc(below + 1)(x)
        End Function

        Private Sub Unrank(ByVal r As Integer, ByVal a() As Integer)
            Dim x As Integer
            For i As Integer = t To 1 Step -1
                x = i - 1
                While bc(i)(x + 1) <= r
                    x = x + 1
                End While
                a(i - 1) = x
                r = r - bc(i)(x)
            Next i
        End Sub

        Private Sub FirstComb(ByVal k As Integer)
            For i As Integer = 0 To k - 1
                idx(i) = i
            Next i
        End Sub

        ' Steps the k ascending indices below n to the next combination.
        Private Shared Function NextOf(ByVal a() As Integer, ByVal k As Integer, ByVal n As Integer) As Boolean
            Dim i As Integer = k - 1
            While i >= 0 AndAlso a(i) = n - k + i
                i = i - 1
            End While
            If i < 0 Then Return False
            a(i) = a(i) + 1
            For j As Integer = i + 1 To k - 1
                a(j) = a(j - 1) + 1
            Next j
            Return True
        End Function
    End Class
End Module
