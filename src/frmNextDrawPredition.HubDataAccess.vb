Partial Public Class frmNextDrawPredition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The draws, the draw totals, the gap counts and the latest draws that the analysis reads
    ''' stand on the hub window that opened this one (Instance1).
    ''' </summary>
    Private Sub loadpass(ByVal y As Short, ByRef inputArray(,) As Short, ByRef totalNumberOfDraw As Short, ByVal sortResult As String)
        Frm1.loadpass(y, inputArray, totalNumberOfDraw, sortResult)
    End Sub

    Private Function totalNumberOfDraws(ByVal choice As String) As Short
        Return Frm1.totalNumberOfDraws(choice)
    End Function

    Private Sub countSeparate(ByVal sep() As Short, ByRef total() As Short, ByVal sepSpecial() As Short, ByRef totalSpecial() As Short, ByRef separateCount() As Short, ByRef separateSpecialCount() As Short, ByVal period As String)
        Frm1.countSeparate(sep, total, sepSpecial, totalSpecial, separateCount, separateSpecialCount, period)
    End Sub

    Private ReadOnly Property lastDrawArray() As Byte(,)
        Get
            Return Frm1.lastDrawArray
        End Get
    End Property

End Class
