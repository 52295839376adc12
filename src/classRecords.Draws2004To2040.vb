Partial Public Class classRecords
    ''' <summary>
    ''' Needs a two-dimensional array with index 1 in the first dimension and 7 in the second. If
    ''' the array is Nothing, the first store fails. If the second dimension is shorter, it fails
    ''' partway and the entries already set stay zero. The parameter is System.Array, so the
    ''' indexing is resolved at run time. Only elements change; the caller's reference is never
    ''' reassigned.
    ''' </summary>
    Public Sub loadpass2026(ByRef inputArray As System.Array)

        ' Indexes start at 0, so row 0 and column 0 of row 1 stay as they were; only (1,1) to
        ' (1,7) are written.
        inputArray(1, 1) = 0
        ' Each store ignores the array's earlier contents, so calling the method twice leaves the
        ' same seven zeros as calling it once.
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        ' Column 7 is the highest index touched, so a second dimension with upper bound 7 or more
        ' is enough.
        inputArray(1, 7) = 0

    End Sub
    ''' <summary>
    ''' Same writes as loadpass2026: the year in the name does not change which entries are zeroed,
    ''' and the same holds for every later year.
    ''' </summary>
    Public Sub loadpass2027(ByRef inputArray As System.Array)

        ' This body repeats the stores instead of calling loadpass2026, so editing one of them
        ' does not change the other.
        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    ''' <summary>
    ''' The years 2028 to 2040 each keep their own copy of these seven stores, so a change in the
    ''' zeroed range must be made in every copy to keep them alike.
    ''' </summary>
    Public Sub loadpass2028(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    Public Sub loadpass2029(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    Public Sub loadpass2030(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    Public Sub loadpass2031(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    Public Sub loadpass2032(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    ''' <summary>
    ''' Zero goes into every column from 1 to 7 regardless of the year, so no column keeps a
    ''' year-specific value after the call.
    ''' </summary>
    Public Sub loadpass2033(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    Public Sub loadpass2034(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    ''' <summary>
    ''' No state of classRecords is read or changed; the caller's array is the only thing this
    ''' method affects.
    ''' </summary>
    Public Sub loadpass2035(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    ''' <summary>
    ''' Calling this before or after any other loader in the file gives the same seven zeros, so the
    ''' order of calls does not matter for these slots.
    ''' </summary>
    Public Sub loadpass2036(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    Public Sub loadpass2037(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    ''' <summary>
    ''' Nothing here reads the array, so the prior values of the seven slots have no effect on the
    ''' outcome.
    ''' </summary>
    Public Sub loadpass2038(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    Public Sub loadpass2039(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    ''' <summary>
    ''' This is the last year with its own copy of the stores; the years listed after it reuse
    ''' loadpass2026 instead.
    ''' </summary>
    Public Sub loadpass2040(ByRef inputArray As System.Array)

        inputArray(1, 1) = 0
        inputArray(1, 2) = 0
        inputArray(1, 3) = 0
        inputArray(1, 4) = 0
        inputArray(1, 5) = 0
        inputArray(1, 6) = 0
        inputArray(1, 7) = 0

    End Sub
    ''' <summary>
    ''' Years 2004 to 2019, 2023 and 2024 forward to loadpass2026, so any edit to that method
    ''' changes what each of them writes.
    ''' </summary>
    Public Sub loadpass2004(ByRef inputArray As System.Array)
        ' The caller's reference is passed on ByRef; loadpass2026 never reassigns it, so the
        ' caller still holds its own array afterwards.
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2005(ByRef inputArray As System.Array)
        ' The rank and bound needs of loadpass2026 apply here unchanged, and any exception it
        ' throws reaches this method's caller.
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2006(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2007(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2008(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2009(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2010(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2011(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2012(ByRef inputArray As System.Array)
        ' The year in the name is not passed along, so every forwarding loader leaves the array
        ' exactly as loadpass2026 does.
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2013(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2014(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2015(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2016(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2017(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2018(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2019(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    ''' <summary>
    ''' Like the years above it, 2023 forwards to loadpass2026 rather than holding its own stores.
    ''' </summary>
    Public Sub loadpass2023(ByRef inputArray As System.Array)
        loadpass2026(inputArray)
    End Sub
    Public Sub loadpass2024(ByRef inputArray As System.Array)
        ' The only work here is the forwarded call, so this year's result follows any change made
        ' to loadpass2026.
        loadpass2026(inputArray)
    End Sub
End Class
