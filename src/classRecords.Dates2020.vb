' Fills a caller-supplied array with a fixed list of month/day strings for use elsewhere in
' classRecords.
Partial Public Class classRecords


    ''' <summary>
    ''' Writes only indexes 1 through 30 and leaves index 0 unchanged, so the array's upper bound
    ''' must be at least 30. Each value is a zero-padded "MM/DD" string with no year.
    ''' </summary>
    Sub loadPassDate2020(ByRef inputArray As System.Array)

        inputArray(1) = "01/02"
        inputArray(2) = "01/07"
        inputArray(3) = "01/12"
        inputArray(4) = "01/16"
        inputArray(5) = "01/18"
        inputArray(6) = "01/21"
        inputArray(7) = "01/23"
        inputArray(8) = "02/01"
        ' Dates run January to February, then September to December, so later indexes are not
        ' always later in the calendar.
        inputArray(9) = "09/24"
        inputArray(10) = "09/29"
        inputArray(11) = "10/08"
        inputArray(12) = "10/15"
        inputArray(13) = "10/22"
        inputArray(14) = "10/29"
        inputArray(15) = "11/06"
        inputArray(16) = "11/10"
        inputArray(17) = "11/13"
        inputArray(18) = "11/17"
        inputArray(19) = "11/20"
        inputArray(20) = "11/24"
        inputArray(21) = "11/27"
        inputArray(22) = "12/01"
        inputArray(23) = "12/04"
        inputArray(24) = "12/08"
        inputArray(25) = "12/11"
        inputArray(26) = "12/15"
        inputArray(27) = "12/18"
        inputArray(28) = "12/22"
        inputArray(29) = "12/25"
        inputArray(30) = "12/29"

    End Sub


End Class
