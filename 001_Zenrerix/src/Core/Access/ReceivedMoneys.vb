Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The stored receipts of money (RecMoney).
    ''' </summary>
    Public Class ReceivedMoneys

        Public Shared Function GetReceivedMoneyEntity(ByVal id As Integer, ByVal connectionString As String) As RecMoneyEntity
            Return Stored.Fetched(New RecMoneyEntity(id), connectionString)
        End Function

        ''' <summary>
        ''' The id of another receipt, not cancelled, with the same reference number on the date; 0
        ''' when there is none.
        ''' </summary>
        Public Shared Function IsDuplicatedReferenceId(ByVal referenceId As String, ByVal recDate As String, ByVal exceptId As Integer, ByVal connectionString As String) As Integer
            Return DbInteger(Sql.Scalar(connectionString, "SELECT ID FROM RecMoney WHERE ReferenceID = ? AND RecDate = ? AND ID <> ? AND isCancel = 0", referenceId, recDate, exceptId))
        End Function

        ''' <summary>
        ''' Whether a cost was paid from the receipt's money.
        ''' </summary>
        Public Shared Function UsedInExpensePayment(ByVal id As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM ExpensePaymentHistory WHERE RecMoneyID = ?", id)) > 0
        End Function

        Public Shared Function HasCheque(ByVal id As Integer, ByVal connectionString As String) As Boolean
            Return DbInteger(Sql.Scalar(connectionString, "SELECT ChequeID FROM RecMoney WHERE ID = ?", id)) > 0
        End Function

    End Class

End Namespace
