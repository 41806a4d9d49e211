Namespace Core.Access

    ''' <summary>
    ''' Late-payment penalties (PenaltyDues): a penalty is a due, raised for the dues left unpaid.
    ''' </summary>
    Public Class Penalty

        ''' <summary>
        ''' The dues that caused the penalty due: each due, what it left unpaid and its part of the
        ''' penalty.
        ''' </summary>
        Public Shared Function GetDuesCausedPenalty(ByVal penaltyId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT DuesID AS FinancialTransactionId, DuesNotPaidAmount, DuesDate, PartialPenaltyAmount AS PartialAmount FROM PenaltyDues WHERE PenaltyID = ? ORDER BY DuesDate", penaltyId)
        End Function

    End Class

End Namespace
