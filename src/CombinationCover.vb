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
    ''' drawn-subset shares match positions with some ticket.
    ''' </summary>
    Private Class CoverBuilder
        Private ReadOnly v, t, m As Integer
        Private ReadOnly bn(,) As Integer
        Private ReadOnly covered() As Boolean
        Private ReadOnly w() As Integer
        Private ReadOnly bucket()() As Integer
        Private ReadOnly bucketCount() As Integer
        Private top As Integer
        ' Scratch for the drawn-subsets being walked: the match-subset in front, then the others.
        Private ReadOnly d(7), u(7), idx(7), sorted(7) As Integer
        Private remaining As Integer

        Public Sub New(ByVal balls As Integer, ByVal match As Integer, ByVal drawn As Integer)
            Dim i, j As Integer
            v = balls
            t = match
            m = drawn
            ReDim bn(v, 6)
            For i = 0 To v
                bn(i, 0) = 1
                For j = 1 To 6
                    If i > 0 Then bn(i, j) = bn(i - 1, j - 1) + bn(i - 1, j)
                Next j
            Next i
            ReDim covered(bn(v, t) - 1)
            ReDim w(bn(v, t) - 1)
            top = bn(v - t, m - t)
            ReDim bucket(top)
            ReDim bucketCount(top)
            bucket(top) = New Integer(bn(v, t) - 1) {}
            For i = 0 To bn(v, t) - 1
                w(i) = top
                bucket(top)(i) = bn(v, t) - 1 - i
            Next i
            bucketCount(top) = bn(v, t)
        End Sub

        Public Function Build(ByVal fixedSet As List(Of Byte())) As List(Of Byte())
            Dim result As New List(Of Byte())
            Dim ticket(5) As Integer
            Dim i, n, x, best, bestX, gain, s As Integer
            For Each f As Byte() In fixedSet
                For i = 0 To 5
                    ticket(i) = f(i)
                Next i
                Array.Sort(ticket)
                AddTicket(ticket)
            Next f
            Do
                s = PopLargest()
                If s < 0 Then Exit Do
                Unrank(s, t, ticket)
                For n = t To 5
                    best = -1
                    bestX = 0
                    For x = 1 To v
                        If Array.IndexOf(ticket, x, 0, n) < 0 Then
                            gain = GainOf(ticket, n, x)
                            If gain > best Then
                                best = gain
                                bestX = x
                            End If
                        End If
                    Next x
                    ticket(n) = bestX
                Next n
                Array.Sort(ticket)
                AddTicket(ticket)
                Dim b(5) As Byte
                For i = 0 To 5
                    b(i) = ticket(i)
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

        ' Sum of w over the uncovered match-subsets that x makes with ticket(0 .. n-1).
        Private Function GainOf(ByVal ticket() As Integer, ByVal n As Integer, ByVal x As Integer) As Integer
            Dim sum As Integer = 0
            Dim r As Integer
            If n < t - 1 Then Return 0
            FirstComb(t - 1)
            Do
                r = RankWith(ticket, t - 1, x)
                If Not covered(r) Then sum = sum + w(r)
            Loop While NextComb(t - 1, n)
            Return sum
        End Function

        ' Marks the ticket's match-subsets covered, first taking every drawn-subset it newly hits
        ' off the w of the match-subsets that subset holds.
        Private Sub AddTicket(ByVal ticket() As Integer)
            Dim sub6(5) As Integer
            Dim r, i As Integer
            Dim outer(7) As Integer
            For i = 0 To t - 1
                outer(i) = i
            Next i
            Do
                For i = 0 To t - 1
                    d(i) = ticket(outer(i))
                    sub6(i) = d(i)
                Next i
                r = Rank(sub6, t)
                If Not covered(r) Then
                    remaining = w(r)
                    If remaining > 0 Then Walk(t, 1)
                    covered(r) = True
                End If
            Loop While NextOf(outer, t, 6)
        End Sub

        ' Walks the drawn-subsets that hold d(0 .. t-1) and no covered match-subset.
        Private Sub Walk(ByVal n As Integer, ByVal start As Integer)
            Dim x, i As Integer
            If n = m Then
                For i = 0 To m - 1
                    sorted(i) = d(i)
                Next i
                Array.Sort(sorted, 0, m)
                FirstComb(t)
                Do
                    For i = 0 To t - 1
                        u(i) = sorted(idx(i))
                    Next i
                    w(Rank(u, t)) -= 1
                Loop While NextComb(t, m)
                remaining = remaining - 1
                Return
            End If
            For x = start To v
                If Array.IndexOf(d, x, 0, t) < 0 Then
                    d(n) = x
                    If Not CoveredWith(n, x) Then Walk(n + 1, x + 1)
                    If remaining <= 0 Then Return
                End If
            Next x
        End Sub

        ' Whether x and some match-1 of d(0 .. n-1) form a covered match-subset.
        Private Function CoveredWith(ByVal n As Integer, ByVal x As Integer) As Boolean
            FirstComb(t - 1)
            Do
                If covered(RankWith(d, t - 1, x)) Then Return True
            Loop While NextComb(t - 1, n)
            Return False
        End Function

        ' Rank of the set a(idx(0)), .., a(idx(k-1)) and x.
        Private Function RankWith(ByVal a() As Integer, ByVal k As Integer, ByVal x As Integer) As Integer
            Dim i, j, y As Integer
            For i = 0 To k - 1
                u(i) = a(idx(i))
            Next i
            u(k) = x
            For i = 1 To k
                y = u(i)
                j = i - 1
                While j >= 0 AndAlso u(j) > y
                    u(j + 1) = u(j)
                    j = j - 1
                End While
                u(j + 1) = y
            Next i
            Return Rank(u, k + 1)
        End Function

        ' Colex rank of the ascending positions a(0 .. k-1).
        Private Function Rank(ByVal a() As Integer, ByVal k As Integer) As Integer
            Dim r As Integer = 0
            For i As Integer = 0 To k - 1
                r = r + bn(a(i) - 1, i + 1)
            Next i
            Return r
        End Function

        Private Sub Unrank(ByVal r As Integer, ByVal k As Integer, ByVal a() As Integer)
            Dim x As Integer
            For i As Integer = k To 1 Step -1
                x = i - 1
                While bn(x + 1, i) <= r
                    x = x + 1
                End While
                a(i - 1) = x + 1
                r = r - bn(x, i)
            Next i
        End Sub

        Private Sub FirstComb(ByVal k As Integer)
            For i As Integer = 0 To k - 1
                idx(i) = i
            Next i
        End Sub

        Private Function NextComb(ByVal k As Integer, ByVal n As Integer) As Boolean
            Return NextOf(idx, k, n)
        End Function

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
