' Writes fifty ascending month/day strings, 07/13 through 12/31, into slots 1 to 50 of the
' caller's array, leaving slot 0 and any later slot untouched.
Option Strict Off
Option Explicit On
Partial Public Class classRecords
	
	''' <summary>
	''' Indexing a System.Array directly relies on late binding, which Option Strict Off permits;
	''' the array needs an upper bound of at least 50, or the first missing slot throws after
	''' earlier slots are already written.
	''' </summary>
	Public Sub loadpassDate1976(ByRef inputArray As System.Array)
		' Entries are zero-padded MM/dd with no year, each three or four days after the previous
		' one.
		inputArray(1) = "07/13"
		inputArray(2) = "07/16"
		inputArray(3) = "07/20"
		inputArray(4) = "07/23"
		inputArray(5) = "07/27"
		inputArray(6) = "07/30"
		inputArray(7) = "08/03"
		inputArray(8) = "08/07"
		inputArray(9) = "08/10"
		inputArray(10) = "08/13"
		inputArray(11) = "08/17"
		inputArray(12) = "08/20"
		inputArray(13) = "08/24"
		inputArray(14) = "08/27"
		inputArray(15) = "08/31"
		inputArray(16) = "09/03"
		inputArray(17) = "09/07"
		inputArray(18) = "09/10"
		inputArray(19) = "09/14"
		inputArray(20) = "09/17"
		inputArray(21) = "09/21"
		inputArray(22) = "09/24"
		inputArray(23) = "09/28"
		inputArray(24) = "10/01"
		inputArray(25) = "10/05"
		inputArray(26) = "10/08"
		inputArray(27) = "10/12"
		inputArray(28) = "10/15"
		inputArray(29) = "10/19"
		inputArray(30) = "10/22"
		inputArray(31) = "10/26"
		inputArray(32) = "10/29"
		inputArray(33) = "11/02"
		inputArray(34) = "11/05"
		inputArray(35) = "11/09"
		inputArray(36) = "11/12"
		inputArray(37) = "11/16"
		inputArray(38) = "11/19"
		inputArray(39) = "11/23"
		inputArray(40) = "11/26"
		inputArray(41) = "11/30"
		inputArray(42) = "12/03"
		inputArray(43) = "12/07"
		inputArray(44) = "12/10"
		inputArray(45) = "12/14"
		inputArray(46) = "12/17"
		inputArray(47) = "12/21"
		inputArray(48) = "12/24"
		inputArray(49) = "12/28"
		' 12/31 is three days after 12/28, keeping the same spacing through the year's last day.
		inputArray(50) = "12/31"
	End Sub
End Class
