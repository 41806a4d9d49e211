Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The projects, each with the sum of its costs and what is paid of them.
    ''' </summary>
    Public Class Projects

        ''' <summary>
        ''' The projects under the names the project lists read (the cost entry's reads the id as ChequeID).
        ''' </summary>
        Public Shared Function LoadProjects(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT p.Id, p.Id AS [ردیف], p.Id AS ChequeID, p.ProjectName, p.ProjectName AS Title, p.ProjectName AS Name, p.ProjectName AS Caption, p.ProjectName AS [عنوان], p.ConfirmedDate, p.Budget, " &
                "p.StartDate, p.StartDate AS [تاریخ شروع], p.EndDate, p.Description, IFNULL((SELECT SUM(Amount) FROM Cost WHERE ProjectID = p.Id), 0.0) AS CostsAmount, " &
                "IFNULL((SELECT SUM(MoneyT) FROM Cost WHERE ProjectID = p.Id), 0.0) AS PaidAmount FROM Projects p ORDER BY p.Id")
        End Function

        ''' <summary>
        ''' The costs of the project under the names its costs grid reads.
        ''' </summary>
        Public Shared Function LoadExpenseOf(ByVal projectId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT c.id AS Id, c.CostKindID AS ExpenseTypeId, c.CostKindID AS ExpenseId, IFNULL(k.Title, '') AS ExpenseName, k.TopGroup, k.[Group] AS ExpensesGroup, " &
                "c.Amount AS CostsAmount, IFNULL(c.MoneyT, 0.0) AS PaidAmount, c.CostDate AS EntryYearMonth, c.Comment AS Description " &
                "FROM Cost c LEFT JOIN CostKind k ON k.Id = c.CostKindID WHERE c.ProjectID = ? ORDER BY c.CostDate, c.id", projectId)
        End Function

        Public Shared Function Insert(ByVal name As String, ByVal confirmedDate As String, ByVal budget As Double, ByVal startDate As String, ByVal description As String, ByVal userId As Integer, ByVal connectionString As String) As Integer
            Dim project As New ProjectEntity With {.ProjectName = name, .ConfirmedDate = confirmedDate, .Budget = budget, .StartDate = startDate, .Description = description}
            Stored.Save(project, userId, connectionString)
            Return project.Id
        End Function

        ''' <summary>
        ''' Stores the new projects, deletes the deleted ones and stores the changes of the others
        ''' (ProjectEntity objects, made with their ids but the new ones).
        ''' </summary>
        Public Shared Sub BatchEdit(ByVal inserted As ArrayList, ByVal deleted As ArrayList, ByVal updated As ArrayList, ByVal userId As Integer, ByVal connectionString As String)
            Using adapter As New DataAccessAdapter(connectionString)
                For Each project As ProjectEntity In inserted
                    project.InsertPersonId = userId
                    adapter.SaveEntity(project)
                Next
                For Each project As ProjectEntity In deleted
                    adapter.DeleteEntity(project)
                Next
                For Each project As ProjectEntity In updated
                    project.IsNew = False
                    project.UpdatePersonId = userId
                    adapter.SaveEntity(project)
                Next
            End Using
        End Sub

    End Class

End Namespace
