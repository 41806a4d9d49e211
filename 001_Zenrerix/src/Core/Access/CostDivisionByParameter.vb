Namespace Core.Access

    ''' <summary>
    ''' Divides costs over the units by the division method of the cost's kind in its group
    ''' (ExpenseTypeDivisionMethod). Each column By{parameter}For{units} of the method is the percent
    ''' of the cost divided over those units in proportion to the parameter: the unit itself, its
    ''' area, its people (of its resident's period), its floor, or people times floor. The units are
    ''' all the group's units, those not empty, or those set for the kind (ExpenseTypeUnit); a group
    ''' of 1 or less is every unit. Units kept from charges (NoCharge) take no share unless
    ''' withNoCharge. A unit's share goes to the persons the division is for.
    ''' </summary>
    Public Class CostDivisionByParameter

        Friend Shared ReadOnly Parameters As New Dictionary(Of String, String) From {
            {"UnitCount", "تعداد واحد"}, {"Metrazh", "متراژ"}, {"Person", "تعداد نفرات"}, {"Stage", "طبقه"}, {"PersonStage", "نفر و طبقه"}}
        Friend Shared ReadOnly UnitSets As New Dictionary(Of String, String) From {
            {"AllUnit", "همه واحدها"}, {"NonemptyUnit", "واحدهای پر"}, {"SpecifiedUnits", "واحدهای تعیین شده"}}

        ''' <summary>
        ''' Each unit's share of the cost, by unit id; none when its kind has no method in its group.
        ''' </summary>
        Friend Shared Function UnitShares(ByVal costId As Integer, ByVal withNoCharge As Boolean, ByVal connectionString As String) As Dictionary(Of Integer, Double)
            Dim shares As New Dictionary(Of Integer, Double)
            Dim cost As DataRow = Sql.Table(connectionString, "SELECT IFNULL(CostKindID, 0) AS Kind, GroupID, IFNULL(Amount, 0.0) AS Amount FROM Cost WHERE id = ?", costId).Rows(0)
            Dim method As DataTable = Sql.Table(connectionString, "SELECT * FROM ExpenseTypeDivisionMethod WHERE CostKindID = ? AND GroupID = ?", cost("Kind"), cost("GroupID"))
            If method.Rows.Count = 0 Then Return shares
            Dim units As DataTable = Sql.Table(connectionString,
                "SELECT u.Id, 1.0 AS UnitCount, IFNULL(u.Metraj, 0.0) AS Metrazh, IFNULL(u.stage, 0) * 1.0 AS Stage, u.IsEmpty, " &
                "IFNULL((SELECT PersonCount FROM PersonUnit WHERE UnitIDNew = u.Id AND Active = 1 ORDER BY IsOwner, ID DESC LIMIT 1), 0) * 1.0 AS Person, " &
                "EXISTS (SELECT 1 FROM ExpenseTypeUnit t WHERE t.UnitIDNew = u.Id AND t.CostKindID = ? AND t.GroupID = ?) AS Specified " &
                "FROM Unit u WHERE (? <= 1 OR u.GroupID = ?) AND (? = 1 OR u.NoCharge = 0) ORDER BY u.Id",
                cost("Kind"), cost("GroupID"), cost("GroupID"), cost("GroupID"), withNoCharge)
            For Each row As DataRow In units.Rows
                shares(CInt(row("Id"))) = 0
            Next
            For Each unitSet As String In UnitSets.Keys
                Dim members As DataRow() = units.Select(If(unitSet = "AllUnit", "", If(unitSet = "NonemptyUnit", "IsEmpty = False", "Specified = 1")))
                For Each parameter As String In Parameters.Keys
                    Dim percent As Object = method.Rows(0)("By" & parameter & "For" & unitSet)
                    If IsDBNull(percent) OrElse CInt(percent) <= 0 Then Continue For
                    Dim weight As Func(Of DataRow, Double) = Function(unit) If(parameter = "PersonStage", CDbl(unit("Person")) * CDbl(unit("Stage")), CDbl(unit(parameter)))
                    Dim total As Double = members.Sum(weight)
                    If total <= 0 Then Continue For
                    For Each unit As DataRow In members
                        shares(CInt(unit("Id"))) += CDbl(cost("Amount")) * CInt(percent) / 100 * weight(unit) / total
                    Next
                Next
            Next
            Return shares
        End Function

        ''' <summary>
        ''' The cost divided over the units and then over the persons the division is for, one row a
        ''' person of a unit (UnitId, PersonId, Amount, DaysNumberPortion): the unit's owner
        ''' (FirstCreditor, Owner), everyone who lived in it between the dates, each for the share of
        ''' the days he did (AllResidencePersons, ShakheseAfradi: its tenants, else its owners), or
        ''' whoever lives in it now (any other). Units with nobody to bill are left out.
        ''' </summary>
        Public Shared Function DevideOneCost(ByVal costId As Integer, ByVal fromDate As String, ByVal toDate As String, ByVal days As Integer, ByVal personType As PersonType, ByVal withNoCharge As Boolean, ByVal connectionString As String) As DataTable
            Dim portions As New DataTable()
            portions.Columns.Add("UnitId", GetType(Integer))
            portions.Columns.Add("PersonId", GetType(Integer))
            portions.Columns.Add("Amount", GetType(Double))
            portions.Columns.Add("DaysNumberPortion", GetType(Integer))
            For Each share As KeyValuePair(Of Integer, Double) In UnitShares(costId, withNoCharge, connectionString)
                If share.Value <= 0 Then Continue For
                Select Case personType
                    Case PersonType.AllResidencePersons, PersonType.ShakheseAfradi
                        Dim periods As DataTable = Sql.Table(connectionString,
                            "SELECT PersonID, IsOwner, MAX(IFNULL(EntryDate, ''), ?) AS FromDate, MIN(IFNULL(NULLIF(EndDate, ''), ?), ?) AS ToDate FROM PersonUnit " &
                            "WHERE UnitIDNew = ? AND IFNULL(EntryDate, '') <= ? AND (IFNULL(EndDate, '') = '' OR EndDate >= ?) ORDER BY EntryDate, ID",
                            fromDate, toDate, toDate, share.Key, toDate, fromDate)
                        Dim residents As DataRow() = periods.Select("IsOwner = False")
                        If residents.Length = 0 Then residents = periods.Select()
                        For Each period As DataRow In residents
                            Dim lived As Integer = PersianTools.GetDaysNumberBetweenTwoDate(CStr(period("FromDate")), CStr(period("ToDate"))) + 1
                            portions.Rows.Add(share.Key, period("PersonID"), share.Value * lived / days, lived)
                        Next
                    Case Else
                        Dim person As Object = Sql.Scalar(connectionString, "SELECT PersonID FROM PersonUnit WHERE UnitIDNew = ? AND Active = 1" &
                            If(personType = PersonType.FirstCreditor OrElse personType = PersonType.Owner, " AND IsOwner = 1", "") & " ORDER BY IsOwner, ID DESC LIMIT 1", share.Key)
                        If person IsNot Nothing AndAlso Not IsDBNull(person) Then portions.Rows.Add(share.Key, person, share.Value, days)
                End Select
            Next
            Return portions
        End Function

        ''' <summary>
        ''' The persons' portions of the costs dated between the dates, of the cost types or kinds
        ''' chosen (all when both lists are empty), each cost divided as DevideOneCost divides it
        ''' over the residence dates: the cost (Id, CostKindTitle, CostAmount) with the unit (UnitId,
        ''' Unit, UnitPersonCount), the person (PersonId) and his portion (PersonAmount, DaysNumber).
        ''' With sameCostsAsOne, the portions of one kind for one person of a unit are added up.
        ''' </summary>
        Public Shared Function GetPortions(ByVal costTypeIds As List(Of Integer), ByVal costKindIds As List(Of Integer), ByVal fromDate As String, ByVal toDate As String, ByVal residenceFromDate As String, ByVal residenceToDate As String,
                                           ByVal days As Integer, ByVal personType As PersonType, ByVal sameCostsAsOne As Boolean, ByVal groupBy As GroupByType, ByVal summary As Boolean, ByVal withNoCharge As Boolean, ByVal connectionString As String) As DataTable
            Dim result As New DataTable()
            For Each column As String In {"Id", "CostKindId", "CostKindTitle", "CostAmount", "UnitId", "Unit", "UnitPersonCount", "PersonId", "PersonAmount", "DaysNumber"}
                result.Columns.Add(column, If(column.EndsWith("Title") OrElse column = "Unit", GetType(String), If(column.EndsWith("Amount"), GetType(Double), GetType(Integer))))
            Next
            Dim costs As DataTable = Sql.Table(connectionString,
                "SELECT c.id, IFNULL(c.CostKindID, 0) AS CostKindId, IFNULL(k.Title, '') AS Title, IFNULL(c.Amount, 0.0) AS Amount, IFNULL(k.CostTypeID, 0) AS CostTypeId " &
                "FROM Cost c LEFT JOIN CostKind k ON k.Id = c.CostKindID WHERE (? = '' OR c.CostDate >= ?) AND (? = '' OR c.CostDate <= ?) ORDER BY c.CostDate, c.id",
                If(fromDate, ""), If(fromDate, ""), If(toDate, ""), If(toDate, ""))
            For Each cost As DataRow In costs.Rows
                If costTypeIds.Count + costKindIds.Count > 0 AndAlso Not costTypeIds.Contains(CInt(cost("CostTypeId"))) AndAlso Not costKindIds.Contains(CInt(cost("CostKindId"))) Then Continue For
                For Each portion As DataRow In DevideOneCost(CInt(cost("id")), residenceFromDate, residenceToDate, days, personType, withNoCharge, connectionString).Rows
                    Dim unit As DataRow = Sql.Table(connectionString, "SELECT UnitName, IFNULL((SELECT PersonCount FROM PersonUnit WHERE UnitIDNew = u.Id AND Active = 1 ORDER BY IsOwner, ID DESC LIMIT 1), 0) AS PersonCount FROM Unit u WHERE Id = ?", portion("UnitId")).Rows(0)
                    Dim same As DataRow() = If(sameCostsAsOne, result.Select(String.Format("CostKindId = {0} AND UnitId = {1} AND PersonId = {2}", cost("CostKindId"), portion("UnitId"), portion("PersonId"))), {})
                    If same.Length > 0 Then
                        same(0)("CostAmount") = CDbl(same(0)("CostAmount")) + CDbl(cost("Amount"))
                        same(0)("PersonAmount") = CDbl(same(0)("PersonAmount")) + CDbl(portion("Amount"))
                    Else
                        result.Rows.Add(cost("id"), cost("CostKindId"), cost("Title"), cost("Amount"), portion("UnitId"), unit("UnitName"), unit("PersonCount"), portion("PersonId"), portion("Amount"), portion("DaysNumberPortion"))
                    End If
                Next
            Next
            Return result
        End Function

        ''' <summary>
        ''' The recorded portions of divided costs (ExpenseUnitPortionBasedOnParameters): each with
        ''' its cost (CostId, CostKindTitle, CostDate), unit, person, due and amount. 0 or "" select
        ''' all: the cost, the unit, the month of the cost ("yyyy/MM"), the person, and the person's
        ''' period in the unit (unitRentalId, through the due).
        ''' </summary>
        Public Shared Function GetPortionsOf(ByVal connectionString As String, ByVal CostID As Integer, ByVal UnitId As Integer, ByVal MonthYear As String, ByVal PersonId As Integer, ByVal unitRentalId As Integer,
                                             ByVal status As DivisionStatus, ByVal payedfromfund As Boolean, ByVal groupbytype As GroupByType) As DataTable
            Return Sql.Table(connectionString,
                "SELECT p.Id, p.CostID AS CostId, p.UnitIDNew AS UnitId, p.PersonID AS PersonId, p.DuesID AS DuesId, p.Amount, p.DaysNumber, p.UnitPersonCount, " &
                "c.CostDate, IFNULL(k.Title, '') AS CostKindTitle FROM ExpenseUnitPortionBasedOnParameters p INNER JOIN Cost c ON c.id = p.CostID LEFT JOIN CostKind k ON k.Id = c.CostKindID " &
                "LEFT JOIN Dues d ON d.Id = p.DuesID WHERE (? = 0 OR p.CostID = ?) AND (? = 0 OR p.UnitIDNew = ?) AND (? = '' OR substr(c.CostDate, 1, 7) = ?) " &
                "AND (? = 0 OR p.PersonID = ?) AND (? = 0 OR d.PersonUnitID = ?) ORDER BY c.CostDate, p.CostID, p.Id",
                CostID, CostID, UnitId, UnitId, If(MonthYear, ""), If(MonthYear, ""), PersonId, PersonId, unitRentalId, unitRentalId)
        End Function

    End Class

End Namespace
