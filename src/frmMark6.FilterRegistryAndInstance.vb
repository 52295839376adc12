' Keeps a lazily built default instance of the main form. Loads one saved filter set from the
' registry into the shared filterCurrent structure, or resets that structure to built-in defaults.
' Also detects a second running copy, tests whether a web address answers, and reacts to two mode
' options. Each saved setting lives under HKLM\Software\SmartMark6\Filters as a value whose name
' starts with a two-digit prefix taken from activeFilter, so readFilterRegistry must read
' activeFilter before any other value. The reset and the read give the same default for every
' field, so a filter set with missing values behaves like a freshly reset one.
Imports System.Net
Imports System.IO
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.Math
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region "Variable Deceleration Division"
#End Region

#Region "Constant Code Division"
#End Region

#Region "Global Variable Declaration Division"
#End Region

#Region "Control Declaration Division"
#End Region

#Region "Default Instance Division"
    ''' <summary>
    ''' Returns the shared form instance. A new frmMark6 is built on first use and again whenever
    ''' the cached one is Nothing or has been disposed, so a closed form is replaced rather than
    ''' handed back. The setter stores whatever form it is given, and storing Nothing makes the next
    ''' read construct a fresh one.
    ''' </summary>
    Public Shared Property DefInstance() As frmMark6
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                ' The flag is raised only for the duration of the constructor call below and is
                ' lowered once the new form has been stored.
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New frmMark6()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal value As frmMark6)
            m_vb6FormDefInstance = value
        End Set
    End Property
#End Region

#Region "Function and Sub Division"
    ' Reset Filter Registry Value Sub
    Private Sub resetFilterRegistryValue()
        '!Reset Filter Registry
        With filterCurrent
            ' Resets only the in-memory filterCurrent fields and writes nothing to the registry.
            ' Each text filter becomes "None", and each numeric bound takes the same default that
            ' readFilterRegistry uses when a value is missing; for example, the sum range becomes
            ' 21 to 279.
            .filterSuccessiveValue = "None"
            .filterColorValue = "None"
            .filterColorRedValue = "None"
            .filterColorGreenValue = "None"
            .filterColorBlueValue = "None"
            .filterEvenOddValue = "None"
            .filterMultipleValue = "None"
            .filterEvenOddCountValue = "None"
            .filterPrimeCountValue = "None"
            .filterLastDigitValue = "None"
            .filterLastDigitCountValue = "None"
            .filterSecondDigitCountValue = "None"
            .filterSecondDigitValue = "None"
            .filterRepeatLastValue = "None"
            .filterRepeatAllRecordValue = "None"
            .filterSumValue = "None"
            .filterSumMinValue = 21
            .filterSumMaxValue = 279
            .filterHeadTailValue = "None"
            .filterHeadTailMinValue = 5
            .filterHeadTailMaxValue = 48
            .filter2PartSumDiffValue = "None"
            .filter2PartSumDiffMinValue = 9
            .filter2PartSumDiffMaxValue = 138
            ' Unlike the other text fields, this one resets to "0", which is also what
            ' readFilterRegistry stores when the saved value is absent or "0".
            .filterLargeSmallValue = "0"
            .filterDiffLastDigitCountValue = "None"
            .filterDiffSecondDigitCountValue = "None"
            .filterSuccessiveColorValue = "None"
            .filterSuccessiveTwoValue = "None"
            .filterSuccessiveThreeValue = "None"
            .filterSuccessiveTwoThreeValue = "None"
            .filterSeparateValue = "None"
            .filterSeparateMinValue = 0
            .filterSeparateMaxValue = 156
            .filterDistributionValue = "None"
            .filterDistributionMeanValue = 0
            .filterSumEvenOddValue = "None"
            .filterSeparateMostValue = "None"
            .filterRepeatHeadTailValue = "None"
            ' Each repeat draw count defaults to 1, both here and in readFilterRegistry when the
            ' stored value is missing.
            .filterRepeatHeadTailDrawValue = 1
            .filterRepeat2PartSumDiffValue = "None"
            .filterRepeat2PartSumDiffDrawValue = 1
            .filterRepeatSumValue = "None"
            .filterRepeatSumDrawValue = 1
            .filterThreePartDiffSumValue = "None"
            .filterThreePartDiffSumMinValue = 3
            .filterThreePartDiffSumMaxValue = 46
            .filterRepeatThreePartDiffSumValue = "None"
            .filterRepeatThreePartDiffSumDrawValue = 1
            .filterTeam12CountValue = "None"
            .filterRepeatSumLastDigitValue = "None"
            .filterRepeatSumLastDigitDrawValue = 1
            .filterNextDrawMonthValue = "None"
            .filterNextDrawDayValue = "None"
            .filterNextDrawDateValue = "None"
            ' All seven side-number flags reset to True, matching the True default passed to
            ' GetValue when the registry holds no stored flag.
            .filterSideNumberCount0 = True
            .filterSideNumberCount1 = True
            .filterSideNumberCount2 = True
            .filterSideNumberCount3 = True
            .filterSideNumberCount4 = True
            .filterSideNumberCount5 = True
            .filterSideNumberCount6 = True
            .filterRepeatSpecialValue = "None"
            .filterRepeatSpecialDrawValue = 1
        End With
    End Sub
    ' Read Filter Registry Sub
    Private Sub readFilterRegistry()
        ' Every key is opened writable, so the whole method needs write access to
        ' HKEY_LOCAL_MACHINE\SOFTWARE; without it the registry calls raise an exception before any
        ' filter is read.
        Dim registryWriteKey As Microsoft.Win32.RegistryKey

        '!Set Local Machine Registry
        registryWriteKey = Registry.LocalMachine


        '!Set Local Machine Filters Regitry
        registryWriteKey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        ' CreateSubKey opens Filters if it exists and creates it, along with SmartMark6, if it
        ' does not; the handle is closed at once. This guarantees the OpenSubKey two lines down
        ' finds the key instead of returning Nothing.
        registryWriteKey.CreateSubKey("SmartMark6\Filters").Close()
        registryWriteKey.Close()
        ' Registry key names are case-insensitive, so "Software" here names the same key as
        ' "SOFTWARE" above.
        registryWriteKey = Registry.LocalMachine.OpenSubKey("Software\SmartMark6\Filters", True)
        ' activeFilter selects which saved set is read and falls back to "1" when nothing is
        ' stored. Every value name below is built from it, so it must be assigned first.
        activeFilter = registryWriteKey.GetValue("activeFilter", "1")
        ' Each value name is the active set number, formatted to two digits inside parentheses,
        ' followed by the setting name. A numeric activeFilter of 3 reads "(03)filterSuccessive".
        ' A missing value yields the given default, here "None".
        filterCurrent.filterSuccessiveValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSuccessive", "None")
        filterCurrent.filterColorValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterColor", "None")
        filterCurrent.filterColorRedValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterColorRed", "None")
        filterCurrent.filterColorGreenValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterColorGreen", "None")
        filterCurrent.filterColorBlueValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterColorBlue", "None")
        filterCurrent.filterEvenOddValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterEvenOdd", "None")
        filterCurrent.filterMultipleValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterMultiple", "None")
        filterCurrent.filterEvenOddCountValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterEvenOddCount", "None")
        filterCurrent.filterPrimeCountValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterPrimeCount", "None")
        filterCurrent.filterLastDigitValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterLastDigit", "None")
        filterCurrent.filterLastDigitCountValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterLastDigitCount", "None")
        filterCurrent.filterSecondDigitCountValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSecondDigitCount", "None")
        filterCurrent.filterSecondDigitValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSecondDigit", "None")
        filterCurrent.filterRepeatLastValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatLast", "None")
        filterCurrent.filterRepeatAllRecordValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatAllRecord", "None")
        filterCurrent.filterSumValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSum", "None")
        ' Numeric bounds are fetched with "None" as the default only to detect absence. When the
        ' value is missing, the built-in bound 21 is used; otherwise the value is fetched a second
        ' time and assigned as stored. The same pattern, with the defaults from
        ' resetFilterRegistryValue, repeats for every Min, Max, Mean and Draw setting below.
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSumMin", "None") = "None" Then
            filterCurrent.filterSumMinValue = 21
        Else
            filterCurrent.filterSumMinValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSumMin", "None")
        End If
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSumMax", "None") = "None" Then
            filterCurrent.filterSumMaxValue = 279
        Else
            filterCurrent.filterSumMaxValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSumMax", "None")
        End If
        filterCurrent.filterHeadTailValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterHeadTail", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterHeadTailMin", "None") = "None" Then
            filterCurrent.filterHeadTailMinValue = 5
        Else
            filterCurrent.filterHeadTailMinValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterHeadTailMin", "None")
        End If
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterHeadTailMax", "None") = "None" Then
            filterCurrent.filterHeadTailMaxValue = 48
        Else
            filterCurrent.filterHeadTailMaxValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterHeadTailMax", "None")
        End If
        filterCurrent.filter2PartSumDiffValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filter2PartSumDiff", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filter2PartSumDiffMin", "None") = "None" Then
            filterCurrent.filter2PartSumDiffMinValue = 9
        Else
            filterCurrent.filter2PartSumDiffMinValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filter2PartSumDiffMin", "None")
        End If
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filter2PartSumDiffMax", "None") = "None" Then
            filterCurrent.filter2PartSumDiffMaxValue = 138
        Else
            filterCurrent.filter2PartSumDiffMaxValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filter2PartSumDiffMax", "None")
        End If
        ' Only "None", "0", "1" and "2" are recognised: absent or "0" gives "0", and "1" or "2" is
        ' copied. Any other stored text matches no branch, so filterLargeSmallValue keeps whatever
        ' it held before the read. Because the first test uses Or rather than OrElse, both sides
        ' call GetValue even when the first already matches.
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterLargeSmall", "None") = "None" Or registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterLargeSmall", "None") = "0" Then
            filterCurrent.filterLargeSmallValue = "0"
        ElseIf registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterLargeSmall", "None") = "1" Then
            filterCurrent.filterLargeSmallValue = "1"
        ElseIf registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterLargeSmall", "None") = "2" Then
            filterCurrent.filterLargeSmallValue = "2"
        End If
        filterCurrent.filterDiffLastDigitCountValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterDiffLastDigitCount", "None")
        filterCurrent.filterDiffSecondDigitCountValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterDiffSecondDigitCount", "None")
        filterCurrent.filterSuccessiveColorValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSuccessiveColor", "None")
        filterCurrent.filterSuccessiveTwoValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSuccessiveTwo", "None")
        filterCurrent.filterSuccessiveThreeValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSuccessiveThree", "None")
        filterCurrent.filterSuccessiveTwoThreeValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSuccessiveTwoThree", "None")
        filterCurrent.filterSeparateValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSeparate", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSeparateMin", "None") = "None" Then
            filterCurrent.filterSeparateMinValue = 0
        Else
            filterCurrent.filterSeparateMinValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSeparateMin", "None")
        End If
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSeparateMax", "None") = "None" Then
            filterCurrent.filterSeparateMaxValue = 156
        Else
            filterCurrent.filterSeparateMaxValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSeparateMax", "None")
        End If
        filterCurrent.filterDistributionValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterDistribution", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterDistributionMean", "None") = "None" Then
            filterCurrent.filterDistributionMeanValue = 0
        Else
            filterCurrent.filterDistributionMeanValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterDistributionMean", "None")
        End If
        filterCurrent.filterSumEvenOddValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSumEvenOdd", "None")
        filterCurrent.filterSeparateMostValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSeparateMost", "None")
        filterCurrent.filterRepeatHeadTailValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatHeadTail", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatHeadTailDraw", "None") = "None" Then
            filterCurrent.filterRepeatHeadTailDrawValue = 1
        Else
            filterCurrent.filterRepeatHeadTailDrawValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatHeadTailDraw", "None")
        End If
        filterCurrent.filterRepeat2PartSumDiffValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeat2PartSumDiff", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeat2PartSumDiffDraw", "None") = "None" Then
            filterCurrent.filterRepeat2PartSumDiffDrawValue = 1
        Else
            filterCurrent.filterRepeat2PartSumDiffDrawValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeat2PartSumDiffDraw", "None")
        End If
        filterCurrent.filterRepeatSumValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatSum", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatSumDraw", "None") = "None" Then
            filterCurrent.filterRepeatSumDrawValue = 1
        Else
            filterCurrent.filterRepeatSumDrawValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatSumDraw", "None")
        End If
        filterCurrent.filterThreePartDiffSumValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterThreePartDiffSum", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterThreePartDiffSumMin", "None") = "None" Then
            filterCurrent.filterThreePartDiffSumMinValue = 3
        Else
            filterCurrent.filterThreePartDiffSumMinValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterThreePartDiffSumMin", "None")
        End If
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterThreePartDiffSumMax", "None") = "None" Then
            filterCurrent.filterThreePartDiffSumMaxValue = 46
        Else
            filterCurrent.filterThreePartDiffSumMaxValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterThreePartDiffSumMax", "None")
        End If
        filterCurrent.filterRepeatThreePartDiffSumValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatThreePartDiffSum", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatThreePartDiffSumDraw", "None") = "None" Then
            filterCurrent.filterRepeatThreePartDiffSumDrawValue = 1
        Else
            filterCurrent.filterRepeatThreePartDiffSumDrawValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatThreePartDiffSumDraw", "None")
        End If
        filterCurrent.filterTeam12CountValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterTeam12Count", "None")
        filterCurrent.filterRepeatSumLastDigitValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatSumLastDigit", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatSumLastDigitDraw", "None") = "None" Then
            filterCurrent.filterRepeatSumLastDigitDrawValue = 1
        Else
            filterCurrent.filterRepeatSumLastDigitDrawValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatSumLastDigitDraw", "None")
        End If
        filterCurrent.filterNextDrawMonthValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterNextDrawMonth", "None")
        filterCurrent.filterNextDrawDayValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterNextDrawDay", "None")
        filterCurrent.filterNextDrawDateValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterNextDrawDate", "None")
        ' Side-number flags default to Boolean True rather than "None", and a stored value is
        ' assigned exactly as read from the registry.
        filterCurrent.filterSideNumberCount0 = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSideNumberCount0", True)
        filterCurrent.filterSideNumberCount1 = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSideNumberCount1", True)
        filterCurrent.filterSideNumberCount2 = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSideNumberCount2", True)
        filterCurrent.filterSideNumberCount3 = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSideNumberCount3", True)
        filterCurrent.filterSideNumberCount4 = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSideNumberCount4", True)
        filterCurrent.filterSideNumberCount5 = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSideNumberCount5", True)
        filterCurrent.filterSideNumberCount6 = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterSideNumberCount6", True)
        filterCurrent.filterRepeatSpecialValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatSpecial", "None")
        If registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatSpecialDraw", "None") = "None" Then
            filterCurrent.filterRepeatSpecialDrawValue = 1
        Else
            filterCurrent.filterRepeatSpecialDrawValue = registryWriteKey.GetValue("(" & Format(activeFilter, "00") & ")" & "filterRepeatSpecialDraw", "None")
        End If

        ' By this point the SOFTWARE handle and the CreateSubKey handle are already closed, so
        ' only the Filters handle remains to release.
        registryWriteKey.Close()
    End Sub
    ' Prevent Multiinstance Of Program
    Public Shared Function PrevInstance() As Boolean

        Dim strModuleName As String
        Dim p() As Process
        ' Being Shared, this check needs no form instance and does not touch DefInstance.
        strModuleName = System.Diagnostics.Process.GetCurrentProcess.ProcessName
        ' GetProcessesByName matches on the process name without its extension, so the result
        ' always includes this process itself. A length above 1 therefore means at least one other
        ' process with the same name is running, whatever program it actually is.
        p = System.Diagnostics.Process.GetProcessesByName(strModuleName)
        If p.Length > 1 Then
            PrevInstance = True
        Else
            PrevInstance = False
        End If

    End Function
    ' Check Internet Connection
    Public Function IsConnectionAvailable(ByVal address As String, ByVal proxy As String, ByVal port As UInt16, ByVal forceProxy As Boolean) As Boolean


        'Returns True if we have a connection

        'Accepts a full url (http://www.yahoo.com) or
        'just a server name (www.yahoo.com)
        'Returns a true if we have a connnection, false if we
        'do not

        'Create a WebRequest Object to a known URL.  It is ok if the
        'page doesn't exist.  We just want to verify that a remote
        'connection exists

        Dim iTimeoutInSeconds As Integer
        Dim myResp As WebResponse
        Dim siteURI As Uri
        Dim wrk As WebRequest

        ' The request timeout is 15 multiplied by TICKETSPERPAGE, and WebRequest.Timeout counts
        ' milliseconds. Changing either factor changes how long a failed check blocks the caller.
        iTimeoutInSeconds = 15

        ' The Uri constructor runs outside the Try block. An address it cannot parse as an
        ' absolute URI raises an exception to the caller instead of returning False.
        siteURI = New Uri(address)
        wrk = WebRequest.Create(siteURI)

        'If you set a timeout to large, the user could be waiting a long
        'time
        wrk.Timeout = iTimeoutInSeconds * TICKETSPERPAGE

        ' A proxy is set only when the form-level enableProxyValue is exactly "y" or the caller
        ' passes forceProxy. Otherwise the request keeps the default proxy that WebRequest.Create
        ' assigned.
        If (enableProxyValue = "y") Or forceProxy Then
            wrk.Proxy = New WebProxy(proxy, port)
        End If

        Try
            ' GetResponse blocks until a response arrives or the timeout passes. Any exception,
            ' including the WebException raised for a timeout or an HTTP error status, lands in
            ' the Catch and yields False, so only a successful response counts as a connection.
            myResp = wrk.GetResponse()

            'Closing the response shouldn't be necessary, but testing shows
            'the connection doesn't go away until this object is destroyed!
            'The Connection: keep-alive header is responsible

            myResp.Close()
            ' Clearing wrk only drops this local reference; the Close on the response above is
            ' what releases the connection.
            wrk = Nothing
            Return True

        Catch ex As Exception
            'If we get here, no connection exists
            wrk = Nothing
            Return False
        End Try
    End Function
    ' Option Full Checked : Switch to Option Full Mode
    Private Sub optFull_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFull.CheckedChanged
        ' CheckedChanged fires on both checking and unchecking, so work happens only when optFull
        ' becomes checked. In-sequence is cleared and both ordering options are disabled, and
        ' nothing in this handler re-enables them when optFull is later unchecked.
        If optFull.Checked = True Then
            optInSequence.Checked = False
            optInSequence.Enabled = False
            optRandom.Enabled = False
            ' Regeneration is skipped while tabMark6 is disabled, which is the state
            ' optBanker_CheckedChanged leaves it in after opening the banker form.
            If tabMark6.Enabled = True Then
                genFullResult()
            End If
        End If
    End Sub
    ' Option Banker Checked : Switch to Option Banker Mode
    Private Sub optBanker_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBanker.CheckedChanged
        ' Same first steps as optFull on check: in-sequence is cleared and both ordering options
        ' are disabled before anything else happens.
        If optBanker.Checked = True Then
            optInSequence.Checked = False
            optInSequence.Enabled = False
            optRandom.Enabled = False
            If tabMark6.Enabled = True Then
                ' Disabling tabMark6 before opening the form means a repeated check of optBanker
                ' opens no second banker form while the tab stays disabled. It also suppresses
                ' genFullResult in optFull_CheckedChanged.
                tabMark6.Enabled = False
                Dim frmBankerForm As New frmBanker()
                ' The banker form receives this form through Instance before it is shown. Show is
                ' modeless, so this handler returns at once and leaves tabMark6 disabled.
                frmBankerForm.Instance(Me)
                frmBankerForm.Show()


            End If
        End If
    End Sub
#End Region
End Class
