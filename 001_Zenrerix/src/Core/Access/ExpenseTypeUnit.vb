Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The units set for a cost kind in a group, over which its division method's SpecifiedUnits
    ''' shares are divided.
    ''' </summary>
    Public Class ExpenseTypeUnit

        ''' <summary>
        ''' Makes the units the ones set for the kind in the group.
        ''' </summary>
        Public Shared Sub InvoleUnitsWithExpenseType(ByVal unitIds As ArrayList, ByVal costKindId As Integer, ByVal groupId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM ExpenseTypeUnit WHERE CostKindID = ? AND GroupID = ?", costKindId, groupId)
            For Each unitId As Object In unitIds
                Sql.Execute(connectionString, "INSERT INTO ExpenseTypeUnit (CostKindID, GroupID, UnitIDNew) VALUES (?, ?, ?)", costKindId, groupId, CInt(unitId))
            Next
        End Sub

        Public Shared Function GetUnitsInvolvedWithExpenseType(ByVal costKindId As Integer, ByVal groupId As Integer, ByVal connectionString As String) As EntityCollection(Of ExpenseTypeUnitEntity)
            Return Stored.Collection(Of ExpenseTypeUnitEntity)(connectionString, ExpenseTypeUnitFields.CostKindId = costKindId, ExpenseTypeUnitFields.GroupId = groupId)
        End Function

    End Class

End Namespace
