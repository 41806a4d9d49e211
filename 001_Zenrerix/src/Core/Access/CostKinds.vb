Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' The catalogue of cost kinds, with their price bands and the text of their division methods.
    ''' A kind filter of ExpenseType System lists the systematic kinds, User the others, and any
    ''' other filter all kinds.
    ''' </summary>
    Public Class CostKinds

        Private Const KindFilter As String = "(? = 0 OR IFNULL(CostTypeID, 0) = ?) AND (? = '' OR TopGroup = ?) AND (? = '' OR [Group] = ?) AND (? = 0 OR IsSystematic = ?)"

        Private Shared Function KindValues(ByVal costTypeId As Integer, ByVal topGroup As String, ByVal group As String, ByVal type As ExpenseType) As Object()
            Dim systematic As Integer = If(type = ExpenseType.System, 1, If(type = ExpenseType.User, 0, -1))
            Return {costTypeId, costTypeId, If(topGroup, ""), If(topGroup, ""), If(group, ""), If(group, ""), If(systematic = -1, 0, 1), systematic}
        End Function

        ''' <summary>
        ''' The kinds under the names the kind lists read, by top group, group and title.
        ''' </summary>
        Public Shared Function GetCostKindsAsDataTable(ByVal topGroup As String, ByVal group As String, ByVal type As ExpenseType, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString,
                "SELECT Id, CostTypeID AS CostTypeId, CostTypeID AS Kind, CostTypeID AS DefaultExpenseType, TopGroup, TopGroup AS MainGroupName, TopGroup AS TopGroupName, TopGroup AS Comment, " &
                "[Group], [Group] AS DefaultGroupName, [Group] AS GroupName, [Group] AS Code, Title, Title AS Name, IsSystematic, ContractorID AS AuthorId " &
                "FROM CostKind WHERE " & KindFilter & " ORDER BY TopGroup, [Group], Title", KindValues(0, topGroup, group, type))
        End Function

        ''' <summary>
        ''' The kinds of the cost type (all for 0), by top group, group and title.
        ''' </summary>
        Public Shared Function GetCostKinds(ByVal costTypeId As Integer, ByVal topGroup As String, ByVal group As String, ByVal type As ExpenseType, ByVal connectionString As String) As List(Of CostKind)
            Dim kinds As New List(Of CostKind)
            For Each row As DataRow In Sql.Table(connectionString, "SELECT Id FROM CostKind WHERE " & KindFilter & " ORDER BY TopGroup, [Group], Title", KindValues(costTypeId, topGroup, group, type)).Rows
                kinds.Add(GetCostKind(CInt(row("Id")), connectionString))
            Next
            Return kinds
        End Function

        Public Shared Function GetCostKind(ByVal id As Integer, ByVal connectionString As String) As CostKind
            Return Stored.Fetched(New CostKind With {.Id = id}, connectionString)
        End Function

        ''' <summary>
        ''' The kind's top group, group and title, those not empty, joined by " - ".
        ''' </summary>
        Public Shared Function GetCostKindFullTitle(ByVal id As Integer, ByVal connectionString As String) As String
            Dim kind As CostKind = GetCostKind(id, connectionString)
            If kind Is Nothing Then Return ""
            Return String.Join(" - ", {kind.TopGroup, kind.Group, kind.Title}.Where(Function(part) part <> ""))
        End Function

        Public Shared Sub Insert(ByVal kind As CostKind, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(kind, userId, connectionString)
        End Sub

        ''' <summary>
        ''' Stores the kind's values set on it under its Id.
        ''' </summary>
        Public Shared Sub Update(ByVal kind As CostKind, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(kind, userId, connectionString, True)
        End Sub

        Public Shared Function IsUsedInCost(ByVal id As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Cost WHERE CostKindID = ?", id)) > 0
        End Function

        ''' <summary>
        ''' Deletes the kind with its price bands, division methods, units and virtual-account
        ''' links. A systematic kind is refused with the ItsSystemic message.
        ''' </summary>
        Public Shared Sub Delete(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            If CInt(If(Sql.Scalar(connectionString, "SELECT IsSystematic FROM CostKind WHERE Id = ?", id), 0)) <> 0 Then Throw New Exception(My.Resources.ItsSystemic)
            For Each table As String In {"CostPriceRange", "ExpenseTypeDivisionMethod", "ExpenseTypeUnit", "VirtualAccountForCostTypeAndKind"}
                Sql.Execute(connectionString, "DELETE FROM " & table & " WHERE CostKindID = ?", id)
            Next
            Sql.Execute(connectionString, "DELETE FROM CostKind WHERE Id = ?", id)
        End Sub

        ''' <summary>
        ''' Merges the kinds into the first: the costs, recurring costs, contract types and usages of
        ''' the others move to it, and the others are deleted. Systematic kinds are not merged away.
        ''' </summary>
        Public Shared Sub Merge(ByVal ids() As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Dim others As IEnumerable(Of Integer) = ids.Skip(1).Where(Function(id) id <> ids(0))
            If others.Any(Function(id) GetCostKind(id, connectionString).IsSystematic) Then Throw New Exception(My.Resources.ItsSystemic)
            For Each id As Integer In others
                For Each table As String In {"Cost", "RecurringCosts", "ContractType", "ExpenseUnitUsageHistory"}
                    Sql.Execute(connectionString, "UPDATE " & table & " SET CostKindID = ? WHERE CostKindID = ?", ids(0), id)
                Next
                Delete(id, userId, connectionString)
            Next
        End Sub

        ''' <summary>
        ''' The kind's division method in the group as text: each share of the cost with the units
        ''' and the parameter it is divided by; "" when the kind has none there.
        ''' </summary>
        Public Shared Function GetCostKindDivisionMethodAsText(ByVal costKindId As Integer, ByVal groupId As Integer, ByVal connectionString As String) As String
            Dim method As DataTable = Sql.Table(connectionString, "SELECT * FROM ExpenseTypeDivisionMethod WHERE CostKindID = ? AND GroupID = ?", costKindId, groupId)
            If method.Rows.Count = 0 Then Return ""
            Dim parts As New List(Of String)
            For Each units As String In CostDivisionByParameter.UnitSets.Keys
                For Each parameter As String In CostDivisionByParameter.Parameters.Keys
                    Dim percent As Object = method.Rows(0)("By" & parameter & "For" & units)
                    If Not IsDBNull(percent) AndAlso CInt(percent) > 0 Then parts.Add(String.Format("{0}% بر اساس {1} {2}", percent, CostDivisionByParameter.Parameters(parameter), CostDivisionByParameter.UnitSets(units)))
                Next
            Next
            Return String.Join("، ", parts)
        End Function

        ''' <summary>
        ''' The kind's price bands, by their start.
        ''' </summary>
        Public Shared Function GetCostPriceRanges(ByVal costKindId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT ID AS Id, CostKindID AS CostKindId, RangeFrom, RangeTo, Amount, SubtractionItem FROM CostPriceRange WHERE CostKindID = ? ORDER BY RangeFrom", costKindId)
        End Function

        Public Shared Function GetCostPriceRangesAsCollection(ByVal costKindId As Integer, ByVal connectionString As String) As EntityCollection(Of CostPriceRangeEntity)
            Return Stored.Collection(Of CostPriceRangeEntity)(connectionString, CostPriceRangeFields.CostKindId = costKindId)
        End Function

        Public Shared Sub InsertPriceRange(ByVal range As CostPriceRange, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(range, userId, connectionString)
        End Sub

        ''' <summary>
        ''' Stores the band's values set on it under its Id.
        ''' </summary>
        Public Shared Sub UpdatePriceRange(ByVal range As CostPriceRange, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(range, userId, connectionString, True)
        End Sub

        Public Shared Sub DeletePriceRange(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM CostPriceRange WHERE ID = ?", id)
        End Sub

    End Class

End Namespace
