Imports System.Data.OleDb

Namespace Core.Access

    ''' <summary>
    ''' What is asked of the database as a whole.
    ''' </summary>
    Public Class Database

        ''' <summary>
        ''' The date of the first transaction (a due, a receipt, a cost, a payment, a transfer or an
        ''' extra transaction) on or before toDate; toDate itself when there is none.
        ''' </summary>
        Public Shared Function GetMinimumTransactionDate(ByVal toDate As String, ByVal connection As OleDbConnection) As String
            Return ValueOr(Sql.Scalar(connection.ConnectionString, "SELECT MIN(Day) FROM (SELECT DuesDate AS Day FROM Dues UNION ALL SELECT RecDate FROM RecMoney UNION ALL SELECT CostDate FROM Cost UNION ALL SELECT PayDate FROM ExpensePaymentHistory UNION ALL SELECT TransferDate FROM AccountTransfer UNION ALL SELECT TransDate FROM ExtraTransaction) WHERE COALESCE(Day, '') <> '' AND Day <= ?", toDate), toDate)
        End Function

    End Class

End Namespace
