' Fills a caller-supplied array with a fixed list of 1989 calendar dates, written as month/day
' strings. The single method writes them in ascending order, so a higher slot always holds a later
' date.
Partial Public Class classRecords


    ''' <summary>
    ''' Writes 99 strings into slots 1 through 99 and leaves slot 0 untouched, so the caller's array
    ''' needs an upper bound of at least 99 or a write throws an IndexOutOfRangeException. Only
    ''' elements are assigned and the reference itself is never replaced, so passing it ByRef has no
    ''' extra effect for the caller.
    ''' </summary>
    Public Sub loadpassDate1989(ByRef inputArray As Array)
        '1989
        inputArray(1) = "01/03"
        inputArray(2) = "01/05"
        inputArray(3) = "01/10"
        inputArray(4) = "01/12"
        inputArray(5) = "01/17"
        inputArray(6) = "01/19"
        inputArray(7) = "01/25"
        inputArray(8) = "01/26"
        inputArray(9) = "01/31"
        inputArray(10) = "02/02"
        inputArray(11) = "02/09"
        inputArray(12) = "02/14"
        inputArray(13) = "02/16"
        inputArray(14) = "02/21"
        inputArray(15) = "02/23"
        inputArray(16) = "02/28"
        inputArray(17) = "03/02"
        inputArray(18) = "03/07"
        inputArray(19) = "03/09"
        inputArray(20) = "03/14"
        inputArray(21) = "03/16"
        inputArray(22) = "03/21"
        inputArray(23) = "03/23"
        inputArray(24) = "03/28"
        inputArray(25) = "03/30"

        ' Slot numbers run on without gaps across months: April starts at 26 because January
        ' through March filled slots 1 to 25.
        inputArray(26) = "04/04"
        inputArray(27) = "04/06"
        inputArray(28) = "04/11"
        inputArray(29) = "04/13"
        inputArray(30) = "04/18"
        inputArray(31) = "04/20"
        inputArray(32) = "04/25"
        inputArray(33) = "04/27"
        inputArray(34) = "05/02"
        inputArray(35) = "05/04"
        inputArray(36) = "05/09"
        inputArray(37) = "05/11"
        inputArray(38) = "05/16"
        inputArray(39) = "05/18"
        inputArray(40) = "05/23"
        inputArray(41) = "05/25"
        inputArray(42) = "05/30"
        inputArray(43) = "06/01"
        inputArray(44) = "06/09"
        inputArray(45) = "06/13"
        inputArray(46) = "06/15"
        inputArray(47) = "06/20"
        inputArray(48) = "06/22"
        inputArray(49) = "06/27"
        inputArray(50) = "06/29"

        ' July and August together take slots 51 through 67.
        inputArray(51) = "07/04"
        inputArray(52) = "07/06"
        inputArray(53) = "07/11"
        inputArray(54) = "07/13"
        inputArray(55) = "07/18"
        inputArray(56) = "07/20"
        inputArray(57) = "07/25"
        inputArray(58) = "07/27"

        inputArray(59) = "08/01"
        inputArray(60) = "08/03"
        inputArray(61) = "08/09"
        inputArray(62) = "08/15"
        inputArray(63) = "08/17"
        inputArray(64) = "08/22"
        inputArray(65) = "08/24"
        inputArray(66) = "08/29"
        inputArray(67) = "08/31"

        inputArray(68) = "09/05"
        inputArray(69) = "09/07"
        inputArray(70) = "09/15"
        inputArray(71) = "09/19"
        inputArray(72) = "09/21"
        inputArray(73) = "09/26"
        inputArray(74) = "09/28"

        inputArray(75) = "10/03"
        inputArray(76) = "10/05"
        inputArray(77) = "10/10"
        inputArray(78) = "10/12"
        inputArray(79) = "10/17"
        inputArray(80) = "10/19"
        inputArray(81) = "10/24"
        inputArray(82) = "10/26"
        inputArray(83) = "10/31"

        inputArray(84) = "11/02"
        inputArray(85) = "11/07"
        inputArray(86) = "11/09"
        inputArray(87) = "11/14"
        inputArray(88) = "11/16"
        inputArray(89) = "11/21"
        inputArray(90) = "11/23"
        inputArray(91) = "11/28"
        inputArray(92) = "11/30"

        inputArray(93) = "12/05"
        inputArray(94) = "12/07"
        inputArray(95) = "12/12"
        inputArray(96) = "12/14"
        inputArray(97) = "12/19"
        inputArray(98) = "12/21"
        ' Slot 99 is the last one written, and "12/28" is the latest date supplied.
        inputArray(99) = "12/28"

    End Sub

End Class
