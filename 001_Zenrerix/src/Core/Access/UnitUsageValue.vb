Namespace Core.Access

    ''' <summary>
    ''' A unit's meter reading and usage for one cost divided by usage. Usage is Nothing while no
    ''' usage is known for the unit.
    ''' </summary>
    Public Class UnitUsageValue
        Public Property UnitID As Integer
        Public Property UnitName As String = ""
        Public Property GroupName As String = ""
        Public Property CounterValue As Double
        Public Property Usage As Double?
    End Class

End Namespace
