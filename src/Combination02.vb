' Builds fixed sets of six numbers for the form handed to Instance, reading its Result array and
' writing rows into its ResultGenArray. Each showText method reallocates ResultGenArray from a
' ticket count and then copies Result entries into it by a hard-coded table of 1-based indices.
' showText23_1 fills 17 rows and showText23_2 fills 26 rows, each with six index values that rise
' along the row. Instance must run first, because both showText methods and both private
' properties read Frm1.
Partial Public Class Combination02
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The only state the class keeps. Every read and write goes through this reference, so the
    ''' arrays being filled belong to the other form, not to this one.
    ''' </summary>
    Private Frm1 As frmMark6

    ''' <summary>
    ''' Does no setup of its own, so Frm1 remains Nothing until Instance is called. Calling a
    ''' showText method before then fails with a NullReferenceException when Frm1 is first
    ''' dereferenced.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Stores the form reference and nothing else. Calling it again with another form redirects all
    ''' later fills to that form's arrays.
    ''' </summary>
    Public Sub Instance(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    ''' <summary>
    ''' Fills rows 1 to 17 with six Result values each. Within every row the indices rise, and the
    ''' rows are ordered by their first index. If Result is sorted ascending, each generated row
    ''' therefore comes out ascending too.
    ''' </summary>
    Public Sub showText23_1(ByVal tickets As Short)

        ' VB ReDim gives upper bounds, not lengths. For example, tickets = 17 gives
        ' ResultGenArray(18, 7): 19 rows by 8 columns, with rows 0 to 18 and columns 0 to 7.
        ' Without Preserve, any earlier contents are discarded. Row 0, column 0, column 7 and any
        ' row past 17 are left at the element default. The writes below reach row 17, so tickets
        ' must be at least 16. Otherwise tickets + 1 is below 17 and an IndexOutOfRangeException
        ' is thrown partway through the fill.
        ReDim Frm1.ResultGenArray(tickets + 1, 7) 'initialize the array

        ' Row 1 starts the table. Column 1 holds the lowest of the six chosen Result indices and
        ' column 6 the highest. The largest index used anywhere is 23, so Result must have an
        ' upper bound of at least 23.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(20)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(3)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(22)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(3)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(23)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(23)
        ' From here the first index moves past 3. Rows 5 to 14 draw only on Result indices 4
        ' through 19.
        Frm1.ResultGenArray(5, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(18)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(17)
        Frm1.ResultGenArray(7, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(19)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(11)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(15)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(19)
        Frm1.ResultGenArray(10, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(19)
        Frm1.ResultGenArray(11, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(8)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(19)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(18)
        Frm1.ResultGenArray(13, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(19)
        Frm1.ResultGenArray(14, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(19)
        ' Rows 15 and 17 reuse the indices 12, 14, 20 and 22 in different company. This is where
        ' row 15 and row 17 share most of their members.
        Frm1.ResultGenArray(15, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(22)
        Frm1.ResultGenArray(16, 1) = Frm1.Result(8)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(18)
        ' Last row written by this method. If tickets is larger than 16, the rows above index 17
        ' stay at their default values, because nothing else is written here.
        Frm1.ResultGenArray(17, 1) = Frm1.Result(10)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(22)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(23)
    End Sub
    ''' <summary>
    ''' Same pattern as showText23_1, with a different table of 26 rows. These rows are also ordered
    ''' by their first index and rise along each row. The fill stops at row 26.
    ''' </summary>
    Public Sub showText23_2(ByVal tickets As Short)

        ' The highest row written is 26, so tickets must be at least 25 to make the upper bound
        ' reach 26. For example, tickets = 26 gives rows 0 to 27, and row 27 is left at its
        ' default. As in showText23_1, ReDim without Preserve discards whatever the previous call
        ' stored.
        ReDim Frm1.ResultGenArray(tickets + 1, 7) 'initialize the array

        ' Rows 1 to 6 all begin with Result(1). They pair it with different combinations drawn
        ' from indices 2, 4, 7, 9, 12, 15, 17, 18, 19 and 23.
        Frm1.ResultGenArray(1, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(1, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(1, 3) = Frm1.Result(4)
        Frm1.ResultGenArray(1, 4) = Frm1.Result(7)
        Frm1.ResultGenArray(1, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(1, 6) = Frm1.Result(19)
        Frm1.ResultGenArray(2, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(2, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(2, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(2, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(2, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(2, 6) = Frm1.Result(18)
        Frm1.ResultGenArray(3, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(3, 2) = Frm1.Result(2)
        Frm1.ResultGenArray(3, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(3, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(3, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(3, 6) = Frm1.Result(23)
        Frm1.ResultGenArray(4, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(4, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(4, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(4, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(4, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(4, 6) = Frm1.Result(17)
        Frm1.ResultGenArray(5, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(5, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(5, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(5, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(5, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(5, 6) = Frm1.Result(23)
        Frm1.ResultGenArray(6, 1) = Frm1.Result(1)
        Frm1.ResultGenArray(6, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(6, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(6, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(6, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(6, 6) = Frm1.Result(23)
        ' Rows 7 to 9 begin with Result(2) and reuse the same index pool as rows 1 to 6, without
        ' index 1.
        Frm1.ResultGenArray(7, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(7, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(7, 3) = Frm1.Result(7)
        Frm1.ResultGenArray(7, 4) = Frm1.Result(9)
        Frm1.ResultGenArray(7, 5) = Frm1.Result(17)
        Frm1.ResultGenArray(7, 6) = Frm1.Result(23)
        Frm1.ResultGenArray(8, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(8, 2) = Frm1.Result(4)
        Frm1.ResultGenArray(8, 3) = Frm1.Result(9)
        Frm1.ResultGenArray(8, 4) = Frm1.Result(12)
        Frm1.ResultGenArray(8, 5) = Frm1.Result(15)
        Frm1.ResultGenArray(8, 6) = Frm1.Result(19)
        Frm1.ResultGenArray(9, 1) = Frm1.Result(2)
        Frm1.ResultGenArray(9, 2) = Frm1.Result(7)
        Frm1.ResultGenArray(9, 3) = Frm1.Result(12)
        Frm1.ResultGenArray(9, 4) = Frm1.Result(15)
        Frm1.ResultGenArray(9, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(9, 6) = Frm1.Result(23)
        ' Rows 10 to 16 begin with Result(3). They draw from a second pool of indices: 5, 6, 8,
        ' 10, 11, 13, 14, 16, 20, 21 and 22.
        Frm1.ResultGenArray(10, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(10, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(10, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(10, 4) = Frm1.Result(8)
        Frm1.ResultGenArray(10, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(10, 6) = Frm1.Result(21)
        Frm1.ResultGenArray(11, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(11, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(11, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(11, 4) = Frm1.Result(10)
        Frm1.ResultGenArray(11, 5) = Frm1.Result(14)
        Frm1.ResultGenArray(11, 6) = Frm1.Result(22)
        Frm1.ResultGenArray(12, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(12, 2) = Frm1.Result(5)
        Frm1.ResultGenArray(12, 3) = Frm1.Result(6)
        Frm1.ResultGenArray(12, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(12, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(12, 6) = Frm1.Result(20)
        Frm1.ResultGenArray(13, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(13, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(13, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(13, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(13, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(13, 6) = Frm1.Result(14)
        Frm1.ResultGenArray(14, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(14, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(14, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(14, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(14, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(14, 6) = Frm1.Result(22)
        Frm1.ResultGenArray(15, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(15, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(15, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(15, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(15, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(15, 6) = Frm1.Result(21)
        Frm1.ResultGenArray(16, 1) = Frm1.Result(3)
        Frm1.ResultGenArray(16, 2) = Frm1.Result(11)
        Frm1.ResultGenArray(16, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(16, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(16, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(16, 6) = Frm1.Result(22)
        ' Row 17 returns to the first pool (4, 12, 17, 18, 19, 23). Rows 18 to 25 then go back to
        ' the second pool, starting from index 5 or 6.
        Frm1.ResultGenArray(17, 1) = Frm1.Result(4)
        Frm1.ResultGenArray(17, 2) = Frm1.Result(12)
        Frm1.ResultGenArray(17, 3) = Frm1.Result(17)
        Frm1.ResultGenArray(17, 4) = Frm1.Result(18)
        Frm1.ResultGenArray(17, 5) = Frm1.Result(19)
        Frm1.ResultGenArray(17, 6) = Frm1.Result(23)
        Frm1.ResultGenArray(18, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(18, 2) = Frm1.Result(6)
        Frm1.ResultGenArray(18, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(18, 4) = Frm1.Result(11)
        Frm1.ResultGenArray(18, 5) = Frm1.Result(13)
        Frm1.ResultGenArray(18, 6) = Frm1.Result(21)
        Frm1.ResultGenArray(19, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(19, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(19, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(19, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(19, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(19, 6) = Frm1.Result(22)
        Frm1.ResultGenArray(20, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(20, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(20, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(20, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(20, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(20, 6) = Frm1.Result(21)
        Frm1.ResultGenArray(21, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(21, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(21, 3) = Frm1.Result(13)
        Frm1.ResultGenArray(21, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(21, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(21, 6) = Frm1.Result(22)
        Frm1.ResultGenArray(22, 1) = Frm1.Result(5)
        Frm1.ResultGenArray(22, 2) = Frm1.Result(10)
        Frm1.ResultGenArray(22, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(22, 4) = Frm1.Result(16)
        Frm1.ResultGenArray(22, 5) = Frm1.Result(20)
        Frm1.ResultGenArray(22, 6) = Frm1.Result(22)
        Frm1.ResultGenArray(23, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(23, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(23, 3) = Frm1.Result(10)
        Frm1.ResultGenArray(23, 4) = Frm1.Result(13)
        Frm1.ResultGenArray(23, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(23, 6) = Frm1.Result(20)
        Frm1.ResultGenArray(24, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(24, 2) = Frm1.Result(8)
        Frm1.ResultGenArray(24, 3) = Frm1.Result(11)
        Frm1.ResultGenArray(24, 4) = Frm1.Result(14)
        Frm1.ResultGenArray(24, 5) = Frm1.Result(16)
        Frm1.ResultGenArray(24, 6) = Frm1.Result(22)
        Frm1.ResultGenArray(25, 1) = Frm1.Result(6)
        Frm1.ResultGenArray(25, 2) = Frm1.Result(13)
        Frm1.ResultGenArray(25, 3) = Frm1.Result(14)
        Frm1.ResultGenArray(25, 4) = Frm1.Result(20)
        Frm1.ResultGenArray(25, 5) = Frm1.Result(21)
        Frm1.ResultGenArray(25, 6) = Frm1.Result(22)
        ' Last row written, again from the first pool. Its indices 7, 9, 15, 17, 18 and 19 are all
        ' below 23.
        Frm1.ResultGenArray(26, 1) = Frm1.Result(7)
        Frm1.ResultGenArray(26, 2) = Frm1.Result(9)
        Frm1.ResultGenArray(26, 3) = Frm1.Result(15)
        Frm1.ResultGenArray(26, 4) = Frm1.Result(17)
        Frm1.ResultGenArray(26, 5) = Frm1.Result(18)
        Frm1.ResultGenArray(26, 6) = Frm1.Result(19)
    End Sub

    ''' <summary>
    ''' The pieces that write bare ResultGenArray and Result mean the arrays of the form handed
    ''' to Instance; ReDim goes through the setter.
    ''' </summary>
    Private Property ResultGenArray() As Byte(,)
        Get
            ' Returns whatever array the form currently holds. After a showText call, that is the
            ' array produced by the latest ReDim.
            Return Frm1.ResultGenArray
        End Get
        Set(ByVal value As Byte(,))
            ' Replaces the form's array reference outright. A ReDim on this property routes
            ' through here and stores the new array on Frm1.
            Frm1.ResultGenArray = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only forwarder to the form's Result array. Byte elements are value types, so the
    ''' assignments above copy the current numbers. Later changes to Result do not show up in
    ''' ResultGenArray until a showText method runs again.
    ''' </summary>
    Private ReadOnly Property Result() As Byte()
        Get
            Return Frm1.Result
        End Get
    End Property
End Class
