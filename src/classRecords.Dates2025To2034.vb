Option Strict Off
Option Explicit On

Partial Public Class classRecords
    
    ''' <summary>
    ''' Positions 1 to 126 are filled in order and index 0 is never written, so the caller's array
    ''' needs an upper bound of at least 126. The parameter is a plain System.Array, so each indexed
    ''' assignment is late bound and compiles only because Option Strict is Off. Type and size
    ''' problems therefore show up at run time, not compile time. An array that is too short raises
    ''' IndexOutOfRangeException partway through, after the lower positions have already been
    ''' overwritten.
    ''' </summary>
    Public Sub loadPassDate2025(ByRef inputArray As System.Array)
        '**************************************************************************************
        '   Procedure:      loadPassDate2025
        '   Description:    Loads the date of passing the first half mark at 13 lengths per lap
        '                       2025 rain date
        '                       Year 2 October/November
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates 
        '                           and the array's element number
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************

        inputArray(1) = "01/02"
        ' Each date is a zero-padded "MM/DD" string with no year; the year comes from which
        ' procedure is called. Within this table the dates never go backward, and zero-padding
        ' makes text order match calendar order, so "01/25" sorts before "02/04". A higher
        ' position therefore never has an earlier date.
        inputArray(2) = "01/07"
        inputArray(3) = "01/09"
        inputArray(4) = "01/11"
        
        inputArray(5) = "01/14"
        inputArray(6) = "01/16"
        inputArray(7) = "01/18"
        inputArray(8) = "01/21"
        inputArray(9) = "01/23"
        inputArray(10) = "01/25"
        ' Positions 11 and 12 both hold "02/04", so looking up a milestone by date can match two
        ' positions.
        inputArray(11) = "02/04"
        inputArray(12) = "02/04"
        inputArray(13) = "02/06"
        inputArray(14) = "02/08"
        inputArray(15) = "02/11"
        inputArray(16) = "02/13"
        inputArray(17) = "02/15"
        inputArray(18) = "02/18"
        inputArray(19) = "02/20"
        inputArray(20) = "02/22"
        inputArray(21) = "02/25"
        inputArray(22) = "02/27"
        inputArray(23) = "03/01"
        inputArray(24) = "03/04"
        inputArray(25) = "03/06"
        inputArray(26) = "03/08"
        inputArray(27) = "03/11"
        inputArray(28) = "03/13"
        inputArray(29) = "03/16"
        inputArray(30) = "03/18"
        inputArray(31) = "03/20"
        inputArray(32) = "03/22"
        inputArray(33) = "03/25"
        inputArray(34) = "03/27"
        inputArray(35) = "03/29"
        inputArray(36) = "04/01"
        inputArray(37) = "04/03"
        inputArray(38) = "04/05"
        inputArray(39) = "04/08"
        inputArray(40) = "04/10"
        inputArray(41) = "04/12"
        inputArray(42) = "04/15"
        inputArray(43) = "04/19"
        inputArray(44) = "04/22"
        inputArray(45) = "04/24"
        inputArray(46) = "04/26"
        inputArray(47) = "04/29"
        inputArray(48) = "05/01"
        inputArray(49) = "05/03"
        inputArray(50) = "05/06"
        inputArray(51) = "05/08"
        inputArray(52) = "05/11"
        inputArray(53) = "05/13"
        inputArray(54) = "05/15"
        inputArray(55) = "05/17"
        inputArray(56) = "05/20"
        inputArray(57) = "05/22"
        inputArray(58) = "05/24"
        inputArray(59) = "05/29"
        inputArray(60) = "06/01"
        inputArray(61) = "06/03"
        inputArray(62) = "06/05"
        inputArray(63) = "06/07"
        inputArray(64) = "06/10"
        inputArray(65) = "06/12"
        inputArray(66) = "06/17"
        inputArray(67) = "06/19"
        inputArray(68) = "06/21"
        inputArray(69) = "06/24"
        inputArray(70) = "06/26"
        inputArray(71) = "06/29"
        inputArray(72) = "07/03"
        inputArray(73) = "07/06"
        inputArray(74) = "07/08"
        inputArray(75) = "07/10"
        inputArray(76) = "07/12"
        inputArray(77) = "07/15"
        inputArray(78) = "07/17"
        inputArray(79) = "07/19"
        inputArray(80) = "07/21"
        inputArray(81) = "07/26"
        inputArray(82) = "07/29"
        inputArray(83) = "07/31"
        inputArray(84) = "08/02"
        inputArray(85) = "08/07"
        inputArray(86) = "08/09"
        inputArray(87) = "08/12"
        inputArray(88) = "08/14"
        inputArray(89) = "08/16"
        inputArray(90) = "08/19"
        inputArray(91) = "08/21"
        inputArray(92) = "08/23"
        inputArray(93) = "08/26"
        inputArray(94) = "08/28"
        inputArray(95) = "08/30"

        inputArray(96) = "09/02"
        inputArray(97) = "09/06"
        inputArray(98) = "09/09"
        inputArray(99) = "09/11"
        inputArray(100) = "09/13"
        inputArray(101) = "09/16"
        inputArray(102) = "09/18"
        inputArray(103) = "09/20"
        inputArray(104) = "09/25"
        inputArray(105) = "09/27"
        inputArray(106) = "09/30"
        inputArray(107) = "10/06"
        inputArray(108) = "10/09"
        inputArray(109) = "10/11"
        inputArray(110) = "10/14"
        inputArray(111) = "10/16"
        inputArray(112) = "10/18"
        inputArray(113) = "10/21"
        inputArray(114) = "10/23"
        inputArray(115) = "10/25"
        inputArray(116) = "10/28"
        inputArray(117) = "11/04"
        inputArray(118) = "11/06"
        inputArray(119) = "11/08"
        inputArray(120) = "11/11"
        inputArray(121) = "11/13"
        inputArray(122) = "11/16"
        inputArray(123) = "11/18"
        inputArray(124) = "11/20"
        inputArray(125) = "11/25"
        ' Position 126 is the last one written and the only December date. Any position above 126
        ' keeps whatever the caller's array already held.
        inputArray(126) = "12/02"

    End Sub


    ''' <summary>
    ''' This procedure and those for 2027 through 2034 write only position 1, as "01/01". Every
    ''' other element keeps its previous value. If the caller reuses an array that another year's
    ''' procedure already loaded, that year's dates stay in positions 2 and up.
    ''' </summary>
    Public Sub loadPassDate2026(ByRef inputArray As System.Array)
        '**************************************************************************************************************
        '   Procedure:      loadPassDate2026
        '   Description:    Loads the date of passing the first half mark at 13 lengths per lap
        '                       2026 rain date
        '                       Year 3 
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates and the array's elmnt #
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************************************

        inputArray(1) = "01/01"

    End Sub


    Public Sub loadPassDate2027(ByRef inputArray As System.Array)
        '**************************************************************************************************************
        '   Procedure:      loadPassDate2027
        '   Description:    Loads the date of passing the first half mark at 16 lengths per lap
        '                       2027 rain date 
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates and the array's elmnt #
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************************************

        inputArray(1) = "01/01"

    End Sub


    Public Sub loadPassDate2028(ByRef inputArray As System.Array)
        '**************************************************************************************************************
        '   Procedure:      loadPassDate2028
        '   Description:    Loads the date of passing the first half mark at 16 lengths per lap
        '                       2028 rain date  
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates and the array's elmnt #
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************************************

        inputArray(1) = "01/01"

    End Sub


    Public Sub loadPassDate2029(ByRef inputArray As System.Array)
        '**************************************************************************************************************
        '   Procedure:      loadPassDate2029
        '   Description:    Loads the date of passing the first half mark at 18 lengths per lap
        '                        2029 rain date
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates and the array's elmnt #
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************************************

        inputArray(1) = "01/01"

    End Sub


    Public Sub loadPassDate2030(ByRef inputArray As System.Array)
        '**************************************************************************************************************
        '   Procedure:      loadPassDate2030
        '   Description:    Loads the date of passing the first half mark at 18 lengths per lap
        '                         2030 rain date 
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates and the array's elmnt #
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************************************

        inputArray(1) = "01/01"

    End Sub


    Public Sub loadPassDate2031(ByRef inputArray As System.Array)
        '**************************************************************************************************************
        '   Procedure:      loadPassDate2031
        '   Description:    Loads the date of passing the first half mark at 20.5 lengths per lap
        '                           2031 rain date
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates and the array's elmnt #
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************************************

        inputArray(1) = "01/01"

    End Sub


    Public Sub loadPassDate2032(ByRef inputArray As System.Array)
        '**************************************************************************************************************
        '   Procedure:      loadPassDate2032
        '   Description:    Loads the date of passing the first half mark at 18.5 lengths per lap
        '                           2032 rain date
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates and the array's elmnt #
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************************************

        inputArray(1) = "01/01"

    End Sub


    Public Sub loadPassDate2033(ByRef inputArray As System.Array)
        '**************************************************************************************************************
        '   Procedure:      loadPassDate2033
        '   Description:    Loads the date of passing the first half mark at 16.5 lengths per lap
        '                           2033 rain date
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates and the array's elmnt #
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************************************

        inputArray(1) = "01/01"

    End Sub


    Public Sub loadPassDate2034(ByRef inputArray As System.Array)
        '**************************************************************************************************************
        '   Procedure:      loadPassDate2034
        '   Description:    Loads the date of passing the first half mark at 18.5 lengths per lap
        '                           2034 rain date
        '   Parameters:     byRef inputArray (System.Array) - holds the 2 digit calendar dates and the array's elmnt #
        '   Returns:        inputArray (System.Array) - loaded with its elements filled and values
        '**************************************************************************************************************

        inputArray(1) = "01/01"

    End Sub
End Class
