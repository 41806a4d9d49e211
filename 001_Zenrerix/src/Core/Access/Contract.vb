Namespace Core.Access

    ''' <summary>
    ''' A contract with a contractor, of a contract type, for a project: its term, amount,
    ''' payments, and the days between its periodic services; with who recorded and changed it.
    ''' </summary>
    Public Class Contract
        Public Property Id As Integer
        Public Property Title As String
        Public Property ContractTypeID As Integer?
        Public Property ContractorID As Integer?
        Public Property ProjectID As Integer?
        Public Property StartDate As String
        Public Property EndDate As String
        Public Property HaveReminder As Boolean
        Public Property Amount As Double
        Public Property PaymentsNumber As Integer
        Public Property PaymentsAmount As Double
        Public Property PeriodicServicesDays As Integer
        Public Property InsertDate As String
        Public Property InsertPersonID As Integer?
        Public Property UpdateDate As String
        Public Property UpdatePersonID As Integer?
    End Class

End Namespace
