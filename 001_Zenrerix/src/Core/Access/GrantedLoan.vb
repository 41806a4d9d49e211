Namespace Core.Access

    ''' <summary>
    ''' A loan the building grants a person: the amount paid out of an account (by the pay kind,
    ''' cheque and reference number), the amount the person returns, and the bank's fee.
    ''' </summary>
    Public Class GrantedLoan
        Public Property Id As Integer
        Public Property PersonID As Integer
        Public Property Amount As Double
        Public Property ReturnedAmount As Double
        Public Property LoanDate As String
        Public Property Description As String
        Public Property AccountId As Integer
        Public Property PayKind As PayMethods
        Public Property ChequeId As Integer
        Public Property RefNumber As String
        Public Property WageAmount As Double
        Public Property CreatorID As Integer
    End Class

End Namespace
