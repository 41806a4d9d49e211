Namespace Core.Access

    ''' <summary>
    ''' A loan the building receives from a person: the amount received into an account (by the
    ''' pay kind, with the cheque's details or a reference number) and the amount to return.
    ''' </summary>
    Public Class ReceivedLoan
        Public Property Id As Integer
        Public Property PersonID As Integer
        Public Property Amount As Double
        Public Property ReturnedAmount As Double
        Public Property LoanDate As String
        Public Property Description As String
        Public Property AccountId As Integer
        Public Property PayKind As PayMethods
        Public Property ChequeNumber As String
        Public Property ChequeBankName As String
        Public Property ChequeBankBranch As String
        Public Property ChequeAccountName As String
        Public Property ChequeDate As String
        Public Property RefNumber As String
        Public Property CreatorID As Integer
    End Class

End Namespace
