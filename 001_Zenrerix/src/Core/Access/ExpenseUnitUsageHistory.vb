Namespace Core.Access

    ''' <summary>
    ''' The units' meter readings and usages for costs divided by usage. A unit's usage for a cost
    ''' is its counter less the counter of its reading for the latest earlier cost of the same kind,
    ''' unless it is given itself.
    ''' </summary>
    Public Class ExpenseUnitUsageHistory

        ''' <summary>
        ''' Every unit of the group (all for 1 or less) with its reading and usage for the cost.
        ''' </summary>
        Public Shared Function GetUsageOfUnits(ByVal costId As Integer, ByVal groupId As Integer, ByVal connectionString As String) As List(Of UnitUsageValue)
            Dim usages As New List(Of UnitUsageValue)
            For Each row As DataRow In GetCounterValueAndUsageOfUnits(costId, groupId, connectionString).Rows
                usages.Add(New UnitUsageValue With {.UnitID = CInt(row("UnitID")), .UnitName = CStr(row("UnitName")), .GroupName = CStr(row("GroupName")),
                    .CounterValue = If(IsDBNull(row("CounterNumber")), 0, CDbl(row("CounterNumber"))), .Usage = If(IsDBNull(row("Usage")), CType(Nothing, Double?), CDbl(row("Usage")))})
            Next
            Return usages
        End Function

        ''' <summary>
        ''' Every unit of the group (all for 1 or less) with its reading and usage for the cost,
        ''' under the names the readings grid and the division read.
        ''' </summary>
        Public Shared Function GetCounterValueAndUsageOfUnits(ByVal costId As Integer, ByVal groupId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT u.Id AS UnitID, u.Id AS [شناسه], u.UnitName, u.UnitName AS [نام واحد], IFNULL(g.Name, '') AS GroupName, IFNULL(g.Name, '') AS [نام گروه], " &
                "h.CounterNumber, h.CounterNumber AS [مقدار شمارنده], h.Usage, h.Usage AS [مصرف], h.Usage AS CounterDifference " &
                "FROM Unit u LEFT JOIN Groups g ON g.ID = u.GroupID LEFT JOIN ExpenseUnitUsageHistory h ON h.UnitIDNew = u.Id AND h.CostID = ? " &
                "WHERE (? <= 1 OR u.GroupID = ?) ORDER BY u.Id", costId, groupId, groupId)
        End Function

        ''' <summary>
        ''' Replaces the readings of the cost by the units' values; a usage not given is worked out
        ''' from the counters.
        ''' </summary>
        Public Shared Sub SaveCounterValueOfUnits(ByVal values As List(Of UnitUsageValue), ByVal costKindId As Integer, ByVal costId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Dim costDate As String = CStr(Sql.Scalar(connectionString, "SELECT IFNULL(CostDate, '') FROM Cost WHERE id = ?", costId))
            DeleteSavedCounterValueOfUnits(costId, userId, connectionString)
            For Each value As UnitUsageValue In values
                Dim usage As Object = value.Usage
                If usage Is Nothing Then
                    Dim previous As Object = Sql.Scalar(connectionString,
                        "SELECT h.CounterNumber FROM ExpenseUnitUsageHistory h INNER JOIN Cost c ON c.id = h.CostID WHERE h.UnitIDNew = ? AND h.CostKindID = ? " &
                        "AND (c.CostDate < ? OR (c.CostDate = ? AND c.id < ?)) ORDER BY c.CostDate DESC, c.id DESC LIMIT 1",
                        value.UnitID, costKindId, costDate, costDate, costId)
                    If previous IsNot Nothing AndAlso Not IsDBNull(previous) Then usage = value.CounterValue - CDbl(previous)
                End If
                Sql.Execute(connectionString, "INSERT INTO ExpenseUnitUsageHistory (UnitIDNew, CostKindID, CostID, CounterNumber, Usage, InsertPersonID) VALUES (?, ?, ?, ?, ?, ?)",
                            value.UnitID, costKindId, costId, value.CounterValue, usage, userId)
            Next
        End Sub

        Public Shared Sub DeleteSavedCounterValueOfUnits(ByVal costId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM ExpenseUnitUsageHistory WHERE CostID = ?", costId)
        End Sub

    End Class

End Namespace
