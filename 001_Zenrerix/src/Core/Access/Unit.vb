Namespace Core.Access

    ''' <summary>
    ''' A unit (apartment or shop) of a group, with the name of its group.
    ''' </summary>
    Public Class Unit
        Public Property Id As Integer
        Public Property GroupId As Integer
        Public Property GroupName As String = ""
        Public Property UnitName As String = ""
        Public Property Stage As Integer
        Public Property Metraj As Double
        Public Property IsEmpty As Boolean
        Public Property Tel As String = ""
    End Class

End Namespace
