Namespace Core.Access

    ''' <summary>
    ''' An extra deposit into an account or withdrawal out of it, with how the money came or went:
    ''' a deposit's cheque, or a withdrawal's issued cheque and the money it was taken from (a
    ''' receipt or an account transfer). Ids are 0 where there is none.
    ''' </summary>
    Public Class ExtraTransaction
        Public Property TransactionID As Integer
        Public Property IsDeposite As Boolean
        Public Property IsWithdraw As Boolean
        Public Property AccountID As Integer
        Public Property Amount As Double
        Public Property TransDate As String
        Public Property payMethod As PayMethods
        Public Property RefNo As String
        Public Property Comment As String
        Public Property DepositeChequeNo As String
        Public Property DepositeBankName As String
        Public Property DepositeBankBranch As String
        Public Property DepositeChequeOwnerName As String
        Public Property DepositeChequeDate As String
        Public Property WithdrawChequeId As Integer
        Public Property WithdrawRecMoneyId As Integer
        Public Property WithdrawAccountTransferId As Integer
    End Class

End Namespace
