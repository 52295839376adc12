Partial Public Class classRecords


    ''' <summary>
    ''' Writes 123 pass dates as "MM/DD" strings into slots 1 through 123 of the caller's array. The
    ''' year is not stored in the strings. Other slots are left untouched, so values already there
    ''' survive the call.
    ''' </summary>
    Public Sub loadPassDate2021(ByRef inputArray As System.Array)
        ' Numbering starts at 1, so slot 0 is never written and a caller scanning from 0 gets
        ' whatever it already held.
        inputArray(1) = "01/02"

        ' Month and day are both zero-padded to two digits, so plain string comparison within this
        ' list follows calendar order; e.g. "01/05" sorts before "01/08", and "01/29" before
        ' "02/02".
        inputArray(2) = "01/05"

        inputArray(3) = "01/08"

        inputArray(4) = "01/12"

        inputArray(5) = "01/15"

        inputArray(6) = "01/19"

        inputArray(7) = "01/22"

        inputArray(8) = "01/25"

        inputArray(9) = "01/29"

        ' February starts at slot 10 because January fills slots 1 to 9 with nine dates.
        inputArray(10) = "02/02"

        inputArray(11) = "02/05"

        inputArray(12) = "02/09"

        inputArray(13) = "02/12"

        inputArray(14) = "02/16"

        inputArray(15) = "02/19"

        inputArray(16) = "02/23"

        inputArray(17) = "02/26"

        inputArray(18) = "03/02"

        inputArray(19) = "03/05"

        ' The step from 03/05 to 03/12 is seven days, and so is the step to 03/19. The spacing is
        ' not fixed, so a slot's date cannot be worked out from its index and must be read from
        ' this table.
        inputArray(20) = "03/12"

        inputArray(21) = "03/19"

        inputArray(22) = "03/23"

        inputArray(23) = "03/26"

        inputArray(24) = "03/30"

        inputArray(25) = "04/02"

        inputArray(26) = "04/06"

        inputArray(27) = "04/09"

        inputArray(28) = "04/13"

        inputArray(29) = "04/16"

        inputArray(30) = "04/20"

        inputArray(31) = "04/23"

        inputArray(32) = "04/27"

        inputArray(33) = "04/30"

        inputArray(34) = "05/04"

        inputArray(35) = "05/07"

        inputArray(36) = "05/11"

        inputArray(37) = "05/14"

        inputArray(38) = "05/18"

        inputArray(39) = "05/21"

        inputArray(40) = "05/25"

        inputArray(41) = "05/28"

        inputArray(42) = "06/01"

        inputArray(43) = "06/04"

        inputArray(44) = "06/08"

        inputArray(45) = "06/11"

        inputArray(46) = "06/15"

        ' From 06/15 onward the entries are two or three days apart instead of three or four, so
        ' later months hold more slots; e.g. June runs from slot 42 to slot 52, eleven dates.
        inputArray(47) = "06/17"

        inputArray(48) = "06/19"

        inputArray(49) = "06/22"

        inputArray(50) = "06/24"

        inputArray(51) = "06/27"

        inputArray(52) = "06/29"

        inputArray(53) = "07/03"

        inputArray(54) = "07/06"

        inputArray(55) = "07/08"

        inputArray(56) = "07/10"

        inputArray(57) = "07/13"

        inputArray(58) = "07/15"

        inputArray(59) = "07/17"

        inputArray(60) = "07/20"

        inputArray(61) = "07/22"

        inputArray(62) = "07/24"

        inputArray(63) = "07/27"

        ' August starts at slot 64, after a five-day step from 07/27.
        inputArray(64) = "08/01"

        inputArray(65) = "08/03"

        inputArray(66) = "08/05"

        inputArray(67) = "08/07"

        inputArray(68) = "08/10"

        inputArray(69) = "08/12"

        inputArray(70) = "08/14"

        inputArray(71) = "08/19"

        inputArray(72) = "08/21"

        inputArray(73) = "08/26"

        inputArray(74) = "08/28"

        inputArray(75) = "08/31"

        inputArray(76) = "09/02"

        inputArray(77) = "09/04"

        inputArray(78) = "09/07"

        inputArray(79) = "09/09"

        inputArray(80) = "09/11"

        inputArray(81) = "09/14"

        inputArray(82) = "09/16"

        inputArray(83) = "09/21"

        inputArray(84) = "09/23"

        inputArray(85) = "09/25"

        inputArray(86) = "09/28"

        inputArray(87) = "09/30"

        ' October starts at slot 88, and its 10/07 to 10/14 step is the only seven-day gap after
        ' March.
        inputArray(88) = "10/02"

        inputArray(89) = "10/05"

        inputArray(90) = "10/07"

        inputArray(91) = "10/14"

        inputArray(92) = "10/16"

        inputArray(93) = "10/19"

        inputArray(94) = "10/21"

        inputArray(95) = "10/26"

        inputArray(96) = "10/28"

        inputArray(97) = "10/30"

        inputArray(98) = "11/02"

        inputArray(99) = "11/04"

        ' Slot 100 sits inside November, which has thirteen dates in slots 98 to 110.
        inputArray(100) = "11/06"

        inputArray(101) = "11/09"

        inputArray(102) = "11/11"

        inputArray(103) = "11/14"

        inputArray(104) = "11/16"

        inputArray(105) = "11/18"

        inputArray(106) = "11/20"

        inputArray(107) = "11/23"

        inputArray(108) = "11/25"

        inputArray(109) = "11/27"

        inputArray(110) = "11/30"

        ' Adding or removing a date shifts every later slot by one, so the last index and the
        ' array size the caller needs change with it.
        inputArray(111) = "12/02"

        inputArray(112) = "12/04"

        inputArray(113) = "12/07"

        inputArray(114) = "12/09"

        inputArray(115) = "12/11"

        inputArray(116) = "12/14"

        inputArray(117) = "12/16"

        inputArray(118) = "12/19"

        inputArray(119) = "12/21"

        inputArray(120) = "12/23"

        inputArray(121) = "12/25"

        ' December has thirteen dates in slots 111 to 123. The month counts 9, 8, 7, 9, 8, 11, 11,
        ' 12, 12, 10, 13 and 13 add up to 123.
        inputArray(122) = "12/28"

        ' Slot 123 is the highest index written, which is why the array needs an upper bound of at
        ' least 123.
        inputArray(123) = "12/30"

    End Sub

End Class
