' Fills Frm1's shared ResultGenArray with a fixed table of 35 rows, each holding six entries
' copied from Frm1.Result. The Result position used for each cell is hard-coded, so Frm1.Result
' must already hold its values, up to at least index 29, before the call. The tickets argument
' only sizes the array and never changes which rows are written. Within each row the positions are
' distinct and ascending, and the rows themselves are listed in ascending order of their position
' lists. Because Option Strict is Off, each assignment may convert implicitly between the element
' types of the two arrays.
Option Strict Off
Option Explicit On
Partial Public Class Combination03
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Always writes rows 1 through 35, whatever tickets is. The first dimension's upper bound is
	''' tickets + 1, so tickets must be at least 34. For example, tickets = 34 gives 34 + 2 - 1 =
	''' 35, which just fits row 35. With tickets = 33 the bound is 34, and the row 35 assignments
	''' throw IndexOutOfRangeException. Any tickets above 34 leaves the extra rows at their default
	''' values.
	''' </summary>
	Public Sub showText29_1(ByVal tickets As Short)
		
		' ReDim without Preserve discards any earlier contents of ResultGenArray and starts every
		' element at its type's default. Row 0, column 0 and column 7 are never assigned below, so
		' they keep those defaults. Real data lives only in rows 1 to 35, columns 1 to 6.
		ReDim Frm1.ResultGenArray(tickets + 2 - 1, 7)
		' The 29 Result positions split into two disjoint pools, and no row mixes them. Rows 1-9
		' and 26-31 use only positions 1, 5, 6, 7, 8, 14, 16, 19, 21, 22, 25 and 26. Rows 10-25
		' and 32-35 use only the other 17 positions. An edited row that keeps this split must take
		' all six positions from one pool.
		Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
		Frm1.ResultGenArray(1, 2) = Frm1.Result(5)
		Frm1.ResultGenArray(1, 3) = Frm1.Result(6)
		Frm1.ResultGenArray(1, 4) = Frm1.Result(14)
		Frm1.ResultGenArray(1, 5) = Frm1.Result(16)
		Frm1.ResultGenArray(1, 6) = Frm1.Result(22)
		
		' Rows are grouped by their first position. Rows 1-9 start with Result(1), rows 10-16 with
		' 2, rows 17-21 with 3, and rows 22-25 with 4. Rows 26-28 start with 5, then one row each
		' starts with 6, 7 and 8. Two rows start with 9, and one each starts with 10 and 11.
		Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
		Frm1.ResultGenArray(2, 2) = Frm1.Result(5)
		Frm1.ResultGenArray(2, 3) = Frm1.Result(7)
		Frm1.ResultGenArray(2, 4) = Frm1.Result(8)
		Frm1.ResultGenArray(2, 5) = Frm1.Result(16)
		Frm1.ResultGenArray(2, 6) = Frm1.Result(25)
		
		Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
		Frm1.ResultGenArray(3, 2) = Frm1.Result(5)
		Frm1.ResultGenArray(3, 3) = Frm1.Result(7)
		Frm1.ResultGenArray(3, 4) = Frm1.Result(21)
		Frm1.ResultGenArray(3, 5) = Frm1.Result(22)
		Frm1.ResultGenArray(3, 6) = Frm1.Result(25)
		
		Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
		Frm1.ResultGenArray(4, 2) = Frm1.Result(5)
		Frm1.ResultGenArray(4, 3) = Frm1.Result(14)
		Frm1.ResultGenArray(4, 4) = Frm1.Result(19)
		Frm1.ResultGenArray(4, 5) = Frm1.Result(22)
		Frm1.ResultGenArray(4, 6) = Frm1.Result(25)
		
		Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
		Frm1.ResultGenArray(5, 2) = Frm1.Result(5)
		Frm1.ResultGenArray(5, 3) = Frm1.Result(16)
		Frm1.ResultGenArray(5, 4) = Frm1.Result(19)
		Frm1.ResultGenArray(5, 5) = Frm1.Result(21)
		Frm1.ResultGenArray(5, 6) = Frm1.Result(26)
		
		Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
		Frm1.ResultGenArray(6, 2) = Frm1.Result(6)
		Frm1.ResultGenArray(6, 3) = Frm1.Result(7)
		Frm1.ResultGenArray(6, 4) = Frm1.Result(14)
		Frm1.ResultGenArray(6, 5) = Frm1.Result(19)
		Frm1.ResultGenArray(6, 6) = Frm1.Result(26)
		
		' Within a group that shares a first position, rows are ordered by the next position that
		' differs. Here row 6 has second position 6, and rows 7 and 8 also have 6 but third
		' position 8. Keeping this order makes a row easy to find and a duplicate easy to spot
		' when adding one.
		Frm1.ResultGenArray(7, 1) = Frm1.Result(1)
		Frm1.ResultGenArray(7, 2) = Frm1.Result(6)
		Frm1.ResultGenArray(7, 3) = Frm1.Result(8)
		Frm1.ResultGenArray(7, 4) = Frm1.Result(14)
		Frm1.ResultGenArray(7, 5) = Frm1.Result(21)
		Frm1.ResultGenArray(7, 6) = Frm1.Result(25)
		
		Frm1.ResultGenArray(8, 1) = Frm1.Result(1)
		Frm1.ResultGenArray(8, 2) = Frm1.Result(6)
		Frm1.ResultGenArray(8, 3) = Frm1.Result(8)
		Frm1.ResultGenArray(8, 4) = Frm1.Result(16)
		Frm1.ResultGenArray(8, 5) = Frm1.Result(22)
		Frm1.ResultGenArray(8, 6) = Frm1.Result(26)
		
		Frm1.ResultGenArray(9, 1) = Frm1.Result(1)
		Frm1.ResultGenArray(9, 2) = Frm1.Result(8)
		Frm1.ResultGenArray(9, 3) = Frm1.Result(19)
		Frm1.ResultGenArray(9, 4) = Frm1.Result(22)
		Frm1.ResultGenArray(9, 5) = Frm1.Result(25)
		Frm1.ResultGenArray(9, 6) = Frm1.Result(26)
		
		' Row 10 is the first row drawn from the second pool (2, 3, 4, 9-13, 15, 17, 18, 20, 23,
		' 24, 27-29). Every row from here through row 25 stays in that pool, even though the
		' ascending order by first position continues across both pools.
		Frm1.ResultGenArray(10, 1) = Frm1.Result(2)
		Frm1.ResultGenArray(10, 2) = Frm1.Result(3)
		Frm1.ResultGenArray(10, 3) = Frm1.Result(4)
		Frm1.ResultGenArray(10, 4) = Frm1.Result(10)
		Frm1.ResultGenArray(10, 5) = Frm1.Result(11)
		Frm1.ResultGenArray(10, 6) = Frm1.Result(28)
		
		Frm1.ResultGenArray(11, 1) = Frm1.Result(2)
		Frm1.ResultGenArray(11, 2) = Frm1.Result(3)
		Frm1.ResultGenArray(11, 3) = Frm1.Result(9)
		Frm1.ResultGenArray(11, 4) = Frm1.Result(17)
		Frm1.ResultGenArray(11, 5) = Frm1.Result(18)
		Frm1.ResultGenArray(11, 6) = Frm1.Result(27)
		
		Frm1.ResultGenArray(12, 1) = Frm1.Result(2)
		Frm1.ResultGenArray(12, 2) = Frm1.Result(4)
		Frm1.ResultGenArray(12, 3) = Frm1.Result(12)
		Frm1.ResultGenArray(12, 4) = Frm1.Result(17)
		Frm1.ResultGenArray(12, 5) = Frm1.Result(20)
		Frm1.ResultGenArray(12, 6) = Frm1.Result(24)
		
		Frm1.ResultGenArray(13, 1) = Frm1.Result(2)
		Frm1.ResultGenArray(13, 2) = Frm1.Result(9)
		Frm1.ResultGenArray(13, 3) = Frm1.Result(10)
		Frm1.ResultGenArray(13, 4) = Frm1.Result(24)
		Frm1.ResultGenArray(13, 5) = Frm1.Result(28)
		Frm1.ResultGenArray(13, 6) = Frm1.Result(29)
		
		Frm1.ResultGenArray(14, 1) = Frm1.Result(2)
		Frm1.ResultGenArray(14, 2) = Frm1.Result(10)
		Frm1.ResultGenArray(14, 3) = Frm1.Result(17)
		Frm1.ResultGenArray(14, 4) = Frm1.Result(18)
		Frm1.ResultGenArray(14, 5) = Frm1.Result(20)
		Frm1.ResultGenArray(14, 6) = Frm1.Result(28)
		
		Frm1.ResultGenArray(15, 1) = Frm1.Result(2)
		Frm1.ResultGenArray(15, 2) = Frm1.Result(11)
		Frm1.ResultGenArray(15, 3) = Frm1.Result(18)
		Frm1.ResultGenArray(15, 4) = Frm1.Result(20)
		Frm1.ResultGenArray(15, 5) = Frm1.Result(27)
		Frm1.ResultGenArray(15, 6) = Frm1.Result(29)
		
		Frm1.ResultGenArray(16, 1) = Frm1.Result(2)
		Frm1.ResultGenArray(16, 2) = Frm1.Result(12)
		Frm1.ResultGenArray(16, 3) = Frm1.Result(13)
		Frm1.ResultGenArray(16, 4) = Frm1.Result(15)
		Frm1.ResultGenArray(16, 5) = Frm1.Result(23)
		Frm1.ResultGenArray(16, 6) = Frm1.Result(27)
		
		' Rows 17-21 all start with position 3. None of them repeats position 2, because all rows
		' whose list contains 2 come earlier under the ascending order.
		Frm1.ResultGenArray(17, 1) = Frm1.Result(3)
		Frm1.ResultGenArray(17, 2) = Frm1.Result(4)
		Frm1.ResultGenArray(17, 3) = Frm1.Result(9)
		Frm1.ResultGenArray(17, 4) = Frm1.Result(15)
		Frm1.ResultGenArray(17, 5) = Frm1.Result(24)
		Frm1.ResultGenArray(17, 6) = Frm1.Result(27)
		
		Frm1.ResultGenArray(18, 1) = Frm1.Result(3)
		Frm1.ResultGenArray(18, 2) = Frm1.Result(9)
		Frm1.ResultGenArray(18, 3) = Frm1.Result(11)
		Frm1.ResultGenArray(18, 4) = Frm1.Result(12)
		Frm1.ResultGenArray(18, 5) = Frm1.Result(23)
		Frm1.ResultGenArray(18, 6) = Frm1.Result(29)
		
		Frm1.ResultGenArray(19, 1) = Frm1.Result(3)
		Frm1.ResultGenArray(19, 2) = Frm1.Result(10)
		Frm1.ResultGenArray(19, 3) = Frm1.Result(12)
		Frm1.ResultGenArray(19, 4) = Frm1.Result(13)
		Frm1.ResultGenArray(19, 5) = Frm1.Result(18)
		Frm1.ResultGenArray(19, 6) = Frm1.Result(24)
		
		Frm1.ResultGenArray(20, 1) = Frm1.Result(3)
		Frm1.ResultGenArray(20, 2) = Frm1.Result(13)
		Frm1.ResultGenArray(20, 3) = Frm1.Result(15)
		Frm1.ResultGenArray(20, 4) = Frm1.Result(17)
		Frm1.ResultGenArray(20, 5) = Frm1.Result(20)
		Frm1.ResultGenArray(20, 6) = Frm1.Result(29)
		
		Frm1.ResultGenArray(21, 1) = Frm1.Result(3)
		Frm1.ResultGenArray(21, 2) = Frm1.Result(20)
		Frm1.ResultGenArray(21, 3) = Frm1.Result(23)
		Frm1.ResultGenArray(21, 4) = Frm1.Result(24)
		Frm1.ResultGenArray(21, 5) = Frm1.Result(27)
		Frm1.ResultGenArray(21, 6) = Frm1.Result(28)
		
		Frm1.ResultGenArray(22, 1) = Frm1.Result(4)
		Frm1.ResultGenArray(22, 2) = Frm1.Result(9)
		Frm1.ResultGenArray(22, 3) = Frm1.Result(13)
		Frm1.ResultGenArray(22, 4) = Frm1.Result(18)
		Frm1.ResultGenArray(22, 5) = Frm1.Result(20)
		Frm1.ResultGenArray(22, 6) = Frm1.Result(23)
		
		Frm1.ResultGenArray(23, 1) = Frm1.Result(4)
		Frm1.ResultGenArray(23, 2) = Frm1.Result(10)
		Frm1.ResultGenArray(23, 3) = Frm1.Result(17)
		Frm1.ResultGenArray(23, 4) = Frm1.Result(23)
		Frm1.ResultGenArray(23, 5) = Frm1.Result(27)
		Frm1.ResultGenArray(23, 6) = Frm1.Result(29)
		
		Frm1.ResultGenArray(24, 1) = Frm1.Result(4)
		Frm1.ResultGenArray(24, 2) = Frm1.Result(11)
		Frm1.ResultGenArray(24, 3) = Frm1.Result(13)
		Frm1.ResultGenArray(24, 4) = Frm1.Result(24)
		Frm1.ResultGenArray(24, 5) = Frm1.Result(27)
		Frm1.ResultGenArray(24, 6) = Frm1.Result(29)
		
		Frm1.ResultGenArray(25, 1) = Frm1.Result(4)
		Frm1.ResultGenArray(25, 2) = Frm1.Result(12)
		Frm1.ResultGenArray(25, 3) = Frm1.Result(15)
		Frm1.ResultGenArray(25, 4) = Frm1.Result(18)
		Frm1.ResultGenArray(25, 5) = Frm1.Result(28)
		Frm1.ResultGenArray(25, 6) = Frm1.Result(29)
		
		
		' Rows 26-31 return to the first pool. Together with rows 1-9 they make 15 rows built from
		' its 12 positions. Position 1 does not appear from here on, since every row containing it
		' sorts first.
		Frm1.ResultGenArray(26, 1) = Frm1.Result(5)
		Frm1.ResultGenArray(26, 2) = Frm1.Result(6)
		Frm1.ResultGenArray(26, 3) = Frm1.Result(7)
		Frm1.ResultGenArray(26, 4) = Frm1.Result(8)
		Frm1.ResultGenArray(26, 5) = Frm1.Result(19)
		Frm1.ResultGenArray(26, 6) = Frm1.Result(22)
		
		Frm1.ResultGenArray(27, 1) = Frm1.Result(5)
		Frm1.ResultGenArray(27, 2) = Frm1.Result(6)
		Frm1.ResultGenArray(27, 3) = Frm1.Result(21)
		Frm1.ResultGenArray(27, 4) = Frm1.Result(22)
		Frm1.ResultGenArray(27, 5) = Frm1.Result(25)
		Frm1.ResultGenArray(27, 6) = Frm1.Result(26)
		
		Frm1.ResultGenArray(28, 1) = Frm1.Result(5)
		Frm1.ResultGenArray(28, 2) = Frm1.Result(7)
		Frm1.ResultGenArray(28, 3) = Frm1.Result(8)
		Frm1.ResultGenArray(28, 4) = Frm1.Result(14)
		Frm1.ResultGenArray(28, 5) = Frm1.Result(21)
		Frm1.ResultGenArray(28, 6) = Frm1.Result(26)
		
		Frm1.ResultGenArray(29, 1) = Frm1.Result(6)
		Frm1.ResultGenArray(29, 2) = Frm1.Result(7)
		Frm1.ResultGenArray(29, 3) = Frm1.Result(16)
		Frm1.ResultGenArray(29, 4) = Frm1.Result(19)
		Frm1.ResultGenArray(29, 5) = Frm1.Result(21)
		Frm1.ResultGenArray(29, 6) = Frm1.Result(25)
		
		Frm1.ResultGenArray(30, 1) = Frm1.Result(7)
		Frm1.ResultGenArray(30, 2) = Frm1.Result(14)
		Frm1.ResultGenArray(30, 3) = Frm1.Result(16)
		Frm1.ResultGenArray(30, 4) = Frm1.Result(22)
		Frm1.ResultGenArray(30, 5) = Frm1.Result(25)
		Frm1.ResultGenArray(30, 6) = Frm1.Result(26)
		
		Frm1.ResultGenArray(31, 1) = Frm1.Result(8)
		Frm1.ResultGenArray(31, 2) = Frm1.Result(14)
		Frm1.ResultGenArray(31, 3) = Frm1.Result(16)
		Frm1.ResultGenArray(31, 4) = Frm1.Result(19)
		Frm1.ResultGenArray(31, 5) = Frm1.Result(21)
		Frm1.ResultGenArray(31, 6) = Frm1.Result(22)
		
		' Rows 32-35 are the last rows from the second pool, which brings its total to 20 rows.
		' They start with positions 9, 9, 10 and 11, continuing the ascending order after row 31's
		' first position, 8.
		Frm1.ResultGenArray(32, 1) = Frm1.Result(9)
		Frm1.ResultGenArray(32, 2) = Frm1.Result(10)
		Frm1.ResultGenArray(32, 3) = Frm1.Result(11)
		Frm1.ResultGenArray(32, 4) = Frm1.Result(12)
		Frm1.ResultGenArray(32, 5) = Frm1.Result(15)
		Frm1.ResultGenArray(32, 6) = Frm1.Result(20)
		
		Frm1.ResultGenArray(33, 1) = Frm1.Result(9)
		Frm1.ResultGenArray(33, 2) = Frm1.Result(11)
		Frm1.ResultGenArray(33, 3) = Frm1.Result(12)
		Frm1.ResultGenArray(33, 4) = Frm1.Result(13)
		Frm1.ResultGenArray(33, 5) = Frm1.Result(17)
		Frm1.ResultGenArray(33, 6) = Frm1.Result(28)
		
		
		Frm1.ResultGenArray(34, 1) = Frm1.Result(10)
		Frm1.ResultGenArray(34, 2) = Frm1.Result(13)
		Frm1.ResultGenArray(34, 3) = Frm1.Result(15)
		Frm1.ResultGenArray(34, 4) = Frm1.Result(23)
		Frm1.ResultGenArray(34, 5) = Frm1.Result(27)
		Frm1.ResultGenArray(34, 6) = Frm1.Result(28)
		
		' Row 35 is the highest index written, which is why the ReDim bound of tickets + 1 must
		' reach 35. Its six positions all come from the second pool.
		Frm1.ResultGenArray(35, 1) = Frm1.Result(11)
		Frm1.ResultGenArray(35, 2) = Frm1.Result(15)
		Frm1.ResultGenArray(35, 3) = Frm1.Result(17)
		Frm1.ResultGenArray(35, 4) = Frm1.Result(18)
		Frm1.ResultGenArray(35, 5) = Frm1.Result(23)
		Frm1.ResultGenArray(35, 6) = Frm1.Result(24)
	End Sub
End Class
