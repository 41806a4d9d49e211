Namespace Core.Access

    ''' <summary>
    ''' A prepayment: money paid to a person in advance, from an account, to be set against costs
    ''' later.
    ''' </summary>
    Public Class PrePayment
        Public Property Id As Integer
        Public Property PersonID As Integer
        Public Property Amount As Double
        Public Property PaymentDate As String = ""
        Public Property Description As String = ""
        Public Property AccountId As Integer
        Public Property PayKind As PayMethods
        Public Property ChequeId As Integer
        Public Property RefNumber As String = ""
        Public Property WageAmount As Double
        Public Property CreatorID As Integer
    End Class

End Namespace
