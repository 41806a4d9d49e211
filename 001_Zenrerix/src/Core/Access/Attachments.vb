Namespace Core.Access

    ''' <summary>
    ''' The documents attached to items (Asnad).
    ''' </summary>
    Public Class Attachments

        ''' <summary>
        ''' The costs that have a document attached, one ExpenseID a row.
        ''' </summary>
        Public Shared Function CostsHaveAttachments(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT DISTINCT CostID AS ExpenseID FROM Asnad WHERE CostID <> 0")
        End Function

    End Class

End Namespace
