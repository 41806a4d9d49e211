Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' Recurring dues (RecurringDues): a due of a kind and amount that a person owes in every
    ''' period from FromDate to ToDate, issued from the list by optRecurringDuesInsert.
    ''' </summary>
    Public Class RecurringDues

        ''' <summary>
        ''' The recurring dues in force on the date (all of them for ""), with the dues type of their
        ''' kind.
        ''' </summary>
        Public Shared Function List(ByVal onDate As String, ByVal connectionString As String) As DataTable
            Dim text As String = "SELECT r.ID, r.DuesKindID, k.DuesTypeID AS DuesTypeId, r.Amount, r.PersonID, r.PersonUnitID, r.UnitIDNew, r.GroupID, r.FromDate, r.ToDate, " &
                "r.AdditionalTitle, r.Comments FROM RecurringDues r LEFT JOIN DuesKind k ON k.Id = r.DuesKindID"
            If onDate = "" Then Return Sql.Table(connectionString, text & " ORDER BY r.ID")
            Return Sql.Table(connectionString, text & " WHERE r.FromDate <= ? AND (IFNULL(r.ToDate, '') = '' OR r.ToDate >= ?) ORDER BY r.ID", onDate, onDate)
        End Function

        Public Shared Sub Insert(ByVal due As RecurringDueEntity, ByVal userId As Integer, ByVal connectionString As String)
            due.InsertDate = PersianTools.GetPersianDate(Now)
            due.InsertPersonId = userId
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(due)
            End Using
        End Sub

        ''' <summary>
        ''' Stores the fields the recurring dues grid edits on the stored row of the due's Id.
        ''' </summary>
        Public Shared Sub Update(ByVal due As RecurringDueEntity, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As New DataAccessAdapter(connectionString)
                Dim stored As New RecurringDueEntity(due.Id)
                adapter.FetchEntity(stored)
                stored.Amount = due.Amount
                stored.Comments = due.Comments
                stored.FromDate = due.FromDate
                stored.ToDate = due.ToDate
                stored.DuesKindId = due.DuesKindId
                stored.AdditionalTitle = due.AdditionalTitle
                stored.PersonId = due.PersonId
                stored.PersonUnitId = due.PersonUnitId
                stored.UpdateDate = PersianTools.GetPersianDate(Now)
                stored.UpdatePersonId = userId
                adapter.SaveEntity(stored)
            End Using
        End Sub

        Public Shared Sub Delete(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM RecurringDues WHERE ID = ?", id)
        End Sub

    End Class

End Namespace
