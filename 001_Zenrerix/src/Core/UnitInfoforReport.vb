Namespace Core

    ''' <summary>
    ''' A person of a unit with what he owes on it, as the messaging list fills each message: the
    ''' amounts still unpaid on his dues, all and by current (Jari), development (Omrani) and other
    ''' dues, with the lists of those dues as text, and his credit.
    ''' </summary>
    Public Class UnitInfoforReport
        Public Property PersonID As Integer
        Public Property PersonName As String = ""
        Public Property MobileNumber As String = ""
        Public Property UnitName As String = ""
        Public Property GroupName As String = ""
        Public Property PersonCredit As Double
        Public Property AllDuesAmount As Double
        Public Property JariDuesAmount As Double
        Public Property OmraniDuesAmount As Double
        Public Property OtherDuesAmount As Double
        Public Property AllDuesList As String = ""
        Public Property JariDuesList As String = ""
        Public Property OmraniDuesList As String = ""
        Public Property OtherDuesList As String = ""
    End Class

End Namespace
