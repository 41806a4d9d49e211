Namespace Core.Access

    ''' <summary>
    ''' A person of the Persons table: an owner, a tenant, a contractor or a user of the program.
    ''' Its texts are never Nothing, so callers may read their Length.
    ''' </summary>
    Public Class Person
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property Mobile1 As String = ""
        Public Property Mobile2 As String = ""
        Public Property Phone As String = ""
        Public Property Email As String = ""
        Public Property EmergencyPhone As String = ""
        Public Property EmergencyMobile As String = ""
        Public Property EmergencyAddress As String = ""
        Public Property MalekLivingAddress As String = ""
        Public Property CodeMelli As String = ""
        Public Property BankAccount As String = ""
        Public Property Job As String = ""
        Public Property ContractStartDate As String = ""
        Public Property ContractEndDate As String = ""
        Public Property Comment As String = ""
        Public Property PersonCode As String = ""
        Public Property UserName As String = ""
        Public Property Password As String = ""
        Public Property Credit As Double
        Public Property InitialCredit As Double
    End Class

End Namespace
