Namespace Core.Access

    ''' <summary>
    ''' One change in who lives in a unit: from the change date the person lives there with the
    ''' given number of people, as owner (status 3) or as resident (status 4).
    ''' </summary>
    Public Class ResidenceRecord
        Public Property ChangeDate As String = ""
        Public Property UnitIDNew As Integer
        Public Property PersonID As Integer
        Public Property PersonUnitID As Integer
        Public Property StatusId As Byte
        Public Property PersonCount As Byte
    End Class

End Namespace
