' Declares a records class whose only member is a parameterless constructor that does nothing.
Partial Public Class classRecords
#Region " Private Members "
#End Region
#Region " Public Members "
#End Region
#Region " Constructors "

    Public Sub New()
    End Sub

#End Region
End Class
