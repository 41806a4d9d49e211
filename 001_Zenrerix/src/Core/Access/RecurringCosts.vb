Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The costs that recur, each from its FromDate to its ToDate (none for an open end).
    ''' </summary>
    Public Class RecurringCosts

        ''' <summary>
        ''' The recurring costs in force on the date, or all of them for "".
        ''' </summary>
        Public Shared Function List(ByVal day As String, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT ID AS Id, CostKindID AS CostKindId, Amount, FromDate, ToDate, Comment, GroupID AS GroupId, Contractor, ProjectID AS ProjectId FROM RecurringCosts " &
                "WHERE ? = '' OR (IFNULL(FromDate, '') <= ? AND (IFNULL(ToDate, '') = '' OR ToDate >= ?)) ORDER BY ID", If(day, ""), If(day, ""), If(day, ""))
        End Function

        Public Shared Sub Insert(ByVal cost As RecurringCostEntity, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(cost, userId, connectionString)
        End Sub

        ''' <summary>
        ''' Stores the cost's values set on it under its Id.
        ''' </summary>
        Public Shared Sub Update(ByVal cost As RecurringCostEntity, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(cost, userId, connectionString, True)
        End Sub

        Public Shared Sub Delete(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM RecurringCosts WHERE ID = ?", id)
        End Sub

    End Class

End Namespace
