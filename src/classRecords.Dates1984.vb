' Supplies a fixed, hard-coded list of month/day strings by writing them into an array that the
' caller creates beforehand and reads afterwards. Nothing is computed or kept in the class, so
' each call rewrites the same 103 entries.
Partial Public Class classRecords

    ''' <summary>
    ''' Only slots 1 through 103 are written, so index 0 and anything above 103 keep whatever the
    ''' caller put there, and readers should start at 1. The array needs an upper bound of at least
    ''' 103, or the first out-of-range write throws. Its element type must also accept String
    ''' values.
    ''' </summary>
    Public Sub loadpassDate1984(ByRef inputArray As System.Array)
        ' Entries are zero-padded "MM/DD" text with no year, in ascending order, so they also sort
        ' correctly as plain strings. Consecutive entries are mostly three or four days apart, for
        ' example 01/03, 01/06, 01/10.
        inputArray(1) = "01/03" : inputArray(2) = "01/06" : inputArray(3) = "01/10" : inputArray(4) = "01/13" : inputArray(5) = "01/17" : inputArray(6) = "01/20" : inputArray(7) = "01/24" : inputArray(8) = "01/27" : inputArray(9) = "01/31" : inputArray(10) = "02/04"
        inputArray(11) = "02/07" : inputArray(12) = "02/10" : inputArray(13) = "02/14" : inputArray(14) = "02/17" : inputArray(15) = "02/21" : inputArray(16) = "02/24" : inputArray(17) = "02/28" : inputArray(18) = "03/02" : inputArray(19) = "03/06" : inputArray(20) = "03/09"
        inputArray(21) = "03/13" : inputArray(22) = "03/16" : inputArray(23) = "03/20" : inputArray(24) = "03/23" : inputArray(25) = "03/27" : inputArray(26) = "03/30" : inputArray(27) = "04/03" : inputArray(28) = "04/06" : inputArray(29) = "04/10" : inputArray(30) = "04/13"
        inputArray(31) = "04/17" : inputArray(32) = "04/20" : inputArray(33) = "04/24" : inputArray(34) = "04/27" : inputArray(35) = "05/01" : inputArray(36) = "05/04" : inputArray(37) = "05/08" : inputArray(38) = "05/11" : inputArray(39) = "05/15" : inputArray(40) = "05/18"
        inputArray(41) = "05/22" : inputArray(42) = "05/25" : inputArray(43) = "05/29" : inputArray(44) = "06/01" : inputArray(45) = "06/05" : inputArray(46) = "06/08" : inputArray(47) = "06/12" : inputArray(48) = "06/15" : inputArray(49) = "06/19" : inputArray(50) = "06/22"
        inputArray(51) = "06/26" : inputArray(52) = "06/29" : inputArray(53) = "07/03" : inputArray(54) = "07/06" : inputArray(55) = "07/10" : inputArray(56) = "07/13" : inputArray(57) = "07/17" : inputArray(58) = "07/20" : inputArray(59) = "07/24" : inputArray(60) = "07/27"
        ' The spacing continues across month boundaries: 07/27 to 07/31 is four days, and 07/31 to
        ' 08/03 is three.
        inputArray(61) = "07/31" : inputArray(62) = "08/03" : inputArray(63) = "08/07" : inputArray(64) = "08/10" : inputArray(65) = "08/14" : inputArray(66) = "08/17" : inputArray(67) = "08/21" : inputArray(68) = "08/24" : inputArray(69) = "08/28" : inputArray(70) = "08/31"
        inputArray(71) = "09/04" : inputArray(72) = "09/07" : inputArray(73) = "09/11" : inputArray(74) = "09/14" : inputArray(75) = "09/18" : inputArray(76) = "09/21" : inputArray(77) = "09/25" : inputArray(78) = "09/28" : inputArray(79) = "10/02" : inputArray(80) = "10/05"
        inputArray(81) = "10/09" : inputArray(82) = "10/12" : inputArray(83) = "10/16" : inputArray(84) = "10/19" : inputArray(85) = "10/23" : inputArray(86) = "10/26" : inputArray(87) = "10/30" : inputArray(88) = "11/02" : inputArray(89) = "11/06" : inputArray(90) = "11/09"
        inputArray(91) = "11/13" : inputArray(92) = "11/16" : inputArray(93) = "11/20" : inputArray(94) = "11/23" : inputArray(95) = "11/27" : inputArray(96) = "11/30" : inputArray(97) = "12/04" : inputArray(98) = "12/07" : inputArray(99) = "12/11" : inputArray(100) = "12/14"
        ' The list ends at index 103. Its last gap, 12/21 to 12/28, is seven days and breaks the
        ' three/four pattern, so code must not derive entries from a fixed step.
        inputArray(101) = "12/18" : inputArray(102) = "12/21" : inputArray(103) = "12/28"
    End Sub 'loadpassDate1984

End Class
