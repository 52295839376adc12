Partial Public Class classRecords

    ''' <summary>
    ''' Each year from 2035 through 2040 writes the same default, so these loaders are
    ''' interchangeable.
    ''' </summary>
    Sub loadPassDate2035(ByRef inputArray As System.Array)
        ' Only index 1 is written; index 0 and any later slots keep their old values. Index 1 must
        ' exist, or the assignment throws. With day and month both 1, "01/01" reads the same in
        ' day/month or month/day order.
        inputArray(1) = "01/01"
    End Sub

    ''' <summary>
    ''' Has the same single store as loadPassDate2035, so the index-1 requirement and the untouched
    ''' slots described there hold here as well.
    ''' </summary>
    Sub loadPassDate2036(ByRef inputArray As System.Array)
        ' One index is used, so the array must be one-dimensional; a two-dimensional array makes
        ' this store throw at run time.
        inputArray(1) = "01/01"
    End Sub

    Sub loadPassDate2037(ByRef inputArray As System.Array)
        ' Running a loader again writes the same text, so repeated calls leave the array in the
        ' same state as one call.
        inputArray(1) = "01/01"
    End Sub

    Sub loadPassDate2038(ByRef inputArray As System.Array)
        ' No field of classRecords is read or changed; the result depends only on the array passed
        ' in.
        inputArray(1) = "01/01"
    End Sub

    Sub loadPassDate2039(ByRef inputArray As System.Array)
        ' Each of these years holds its own copy of the text, so changing the date for one year
        ' means editing just that loader.
        inputArray(1) = "01/01"
    End Sub

    Sub loadPassDate2040(ByRef inputArray As System.Array)
        ' Since the parameter is System.Array, the element type is not checked when compiled;
        ' whether a String can be stored depends on the array the caller builds.
        inputArray(1) = "01/01"
    End Sub

    ''' <summary>
    ''' Left empty, the caller's table keeps whatever it held, for every prize year from 1976
    ''' through 1999. No array length is required.
    ''' </summary>
    Sub loadPassPrize1976(ByRef inputArray As System.Array)
    End Sub

    ''' <summary>
    ''' Neither the array nor the reference is touched, so even a Nothing argument returns without
    ''' error.
    ''' </summary>
    Sub loadPassPrize1977(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1978(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1979(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1980(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1981(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1982(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1983(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1984(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1985(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1986(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1987(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1988(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1989(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1990(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1991(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1992(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1993(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1994(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1995(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1996(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1997(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1998(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize1999(ByRef inputArray As System.Array)
    End Sub

    ''' <summary>
    ''' The empty-body behaviour noted for 1976 to 1999 holds for this year and each later prize
    ''' loader in this file through 2025.
    ''' </summary>
    Sub loadPassPrize2000(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2001(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2002(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2003(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2004(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2005(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2006(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2007(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2008(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2009(ByRef inputArray As System.Array)
    End Sub

    ''' <summary>
    ''' Because the ByRef parameter is never assigned inside, the caller's variable still refers to
    ''' the same array after the call.
    ''' </summary>
    Sub loadPassPrize2010(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2011(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2012(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2013(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2014(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2015(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2016(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2017(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2018(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2019(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2021(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2022(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2023(ByRef inputArray As System.Array)
    End Sub

    Sub loadPassPrize2024(ByRef inputArray As System.Array)
    End Sub

    ''' <summary>
    ''' Being empty, this loader returns at once, so it leaves any prize data the caller loaded
    ''' earlier in place.
    ''' </summary>
    Sub loadPassPrize2025(ByRef inputArray As System.Array)
    End Sub

End Class
