Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' Dues: the charges persons owe for their units (Dues), what was paid on them (PaidAmount, and
    ''' the RecMoneyDetails rows of the payments) and the lists, counts and sums the forms read.
    ''' </summary>
    Public Class Dues

        ''' <summary>
        ''' The dues kind of the monthly charge: the default charge kind, DuesKind 1 of a fresh
        ''' database, which the formula settings read and rename.
        ''' </summary>
        Friend Const MonthlyChargeKindId As Integer = 1

        ''' <summary>
        ''' The conditions of a dues list, made by GetDuesFilter for GetDuesAsDataTable.
        ''' </summary>
        Public Class DuesFilter
            Friend Conditions As String = ""
            Friend ReadOnly Values As New List(Of Object)

            Friend Sub Add(ByVal condition As String, ByVal ParamArray values() As Object)
                Conditions &= " AND " & condition
                Me.Values.AddRange(values)
            End Sub
        End Class

        Private Const ListSelect As String = "SELECT d.Id, d.DuesDate, d.DuesDate AS PersianDuesDate, d.DuesDate AS [Date], d.Amount, d.Amount AS Money, d.PaidAmount, " &
            "(SELECT IFNULL(SUM(r.PartialAmount), 0) FROM RecMoneyDetails r WHERE r.DuesID = d.Id AND r.IsCanceled = 0) AS PartialPaidAmount, " &
            "IFNULL(d.Amount, 0) - IFNULL(d.PaidAmount, 0) AS RemainigAmount, IFNULL(d.Amount, 0) - IFNULL(d.PaidAmount, 0) AS RemainAmount, " &
            "MAX(IFNULL(d.PaidAmount, 0) - IFNULL(d.Amount, 0), 0) AS OverPaidAmount, d.Paid, d.PaidDate, d.PaidDate AS DatePay, " &
            "d.UnitIDNew AS UnitId, d.UnitIDNew, IFNULL(u.UnitName, '') AS UnitName, g.Name AS UnitGroupName, IFNULL(g.Name || ' - ', '') || IFNULL(u.UnitName, '') AS UnitFullName, " &
            "d.PersonID, p.Name AS PersonName, p.Name AS PersonNames, d.PersonUnitID, d.DuesKindID, k.DuesTypeID AS DuesTypeId, " &
            "k.Title || CASE WHEN IFNULL(d.AdditionalTitle, '') <> '' THEN ' - ' || d.AdditionalTitle ELSE '' END AS DueKindAsText, " &
            "d.AdditionalTitle, d.AdditionalTitle AS AdditionalTitleCancel, d.Comments AS Comment, d.[Shared], d.[Shared] AS ShareOption, " &
            "d.IsSystematic, d.NoPenalty, d.CostID, d.PaymentDeadline, d.GroupID " &
            "FROM Dues d LEFT JOIN Unit u ON u.Id = d.UnitIDNew LEFT JOIN Groups g ON g.ID = u.GroupID LEFT JOIN Persons p ON p.ID = d.PersonID " &
            "LEFT JOIN DuesKind k ON k.Id = d.DuesKindID WHERE 1 = 1"

        ''' <summary>
        ''' The conditions of a dues list: the person, units and person-unit (each when given), the
        ''' dues date range, the dues types or kinds chosen (a due of a chosen type or of a chosen
        ''' kind; an id 0, all, chooses none), the kind's top group and group, the group and the cost
        ''' the dues came from. The callers leave out no dues by showOptionalDues.
        ''' </summary>
        Public Shared Function GetDuesFilter(ByVal personId As Integer, ByVal unitIds As List(Of Integer), ByVal personUnitId As Integer, ByVal fromDate As String, ByVal toDate As String,
                                             ByVal duesTypeIds As List(Of Integer), ByVal duesKindIds As List(Of Integer), ByVal showOptionalDues As Boolean,
                                             ByVal topGroup As String, ByVal group As String, ByVal groupId As Integer, ByVal costId As Integer) As DuesFilter
            Dim filter As New DuesFilter
            If personId > 0 Then filter.Add("d.PersonID = ?", personId)
            If unitIds IsNot Nothing AndAlso unitIds.Count > 0 Then filter.Add("d.UnitIDNew IN (" & Marks(unitIds.Count) & ")", unitIds.Cast(Of Object).ToArray())
            If personUnitId > 0 Then filter.Add("d.PersonUnitID = ?", personUnitId)
            If Not String.IsNullOrEmpty(fromDate) Then filter.Add("d.DuesDate >= ?", fromDate)
            If Not String.IsNullOrEmpty(toDate) Then filter.Add("d.DuesDate <= ?", toDate)
            Dim types As List(Of Integer) = If(duesTypeIds, New List(Of Integer)).Where(Function(id) id > 0).ToList()
            Dim kinds As List(Of Integer) = If(duesKindIds, New List(Of Integer)).Where(Function(id) id > 0).ToList()
            If types.Count + kinds.Count > 0 Then
                filter.Add("(k.DuesTypeID IN (" & Marks(types.Count) & ") OR d.DuesKindID IN (" & Marks(kinds.Count) & "))", types.Concat(kinds).Cast(Of Object).ToArray())
            End If
            If Not String.IsNullOrEmpty(topGroup) Then filter.Add("k.TopGroup = ?", topGroup)
            If Not String.IsNullOrEmpty(group) Then filter.Add("k.[Group] = ?", group)
            If groupId > 0 Then filter.Add("d.GroupID = ?", groupId)
            If costId > 0 Then filter.Add("d.CostID = ?", costId)
            Return filter
        End Function

        ''' <summary>
        ''' The dues of the filter, oldest first, one row a due with every column the dues grids
        ''' show (under each name they give it). PayStatus NotPaid keeps the unsettled dues, Paid and
        ''' General (the forms' "settled") the settled ones, 7 those unsettled at paidToDate; a paid
        ''' date range keeps the dues settled in it. With aggregate, the rows are summed per kind (GroupByDue), per person
        ''' (GroupByFamily, GroupByIndividual) or per group (GroupByGroup), and with groupPerPerson
        ''' per person too. The show flags and the cheque status choose what the calling grids show;
        ''' the table always carries every column.
        ''' </summary>
        Public Shared Function GetDuesAsDataTable(ByVal filter As DuesFilter, ByVal sortField As String, Optional ByVal sortDirection As String = "", Optional ByVal connectionString As String = "",
                                                  Optional ByVal showUnits As Boolean = False, Optional ByVal showPersons As Boolean = False, Optional ByVal aggregate As Boolean = False,
                                                  Optional ByVal groupBy As GroupByType = GroupByType.None, Optional ByVal showKinds As Boolean = False, Optional ByVal showPayments As Boolean = False,
                                                  Optional ByVal groupPerPerson As Boolean = False, Optional ByVal showRemaining As Boolean = False, Optional ByVal payStatus As PayStatus = PayStatus.All,
                                                  Optional ByVal paidFromDate As String = "", Optional ByVal paidToDate As String = "", Optional ByVal chequeStatus As ChequeStatus = ChequeStatus.All,
                                                  Optional ByVal accountId As Integer = 0, Optional ByVal showDiscounts As Boolean = False) As DataTable
            Dim text As String = ListSelect & filter.Conditions
            Dim values As New List(Of Object)(filter.Values)
            Select Case CInt(payStatus)
                Case PayStatus.NotPaid
                    text &= " AND d.Paid = 0"
                Case PayStatus.Paid, PayStatus.General
                    text &= " AND d.Paid = 1"
                Case 7
                    text &= " AND (d.Paid = 0 OR d.PaidDate > ?)"
                    values.Add(paidToDate)
                    paidToDate = ""
            End Select
            If Not String.IsNullOrEmpty(paidFromDate) Then text &= " AND d.PaidDate >= ?" : values.Add(paidFromDate)
            If Not String.IsNullOrEmpty(paidToDate) Then text &= " AND d.PaidDate <= ?" : values.Add(paidToDate)
            Dim rows As DataTable = Sql.Table(connectionString, text & " ORDER BY d.DuesDate, d.Id", values.ToArray())
            If aggregate Then rows = Aggregated(rows, groupBy, groupPerPerson)
            If Not String.IsNullOrEmpty(sortField) Then
                rows.DefaultView.Sort = (sortField & " " & sortDirection).Trim()
                rows = rows.DefaultView.ToTable()
            End If
            Return rows
        End Function

        ''' <summary>
        ''' One row for each key (the first row's values), with the amounts of its rows summed.
        ''' </summary>
        Private Shared Function Aggregated(ByVal rows As DataTable, ByVal groupBy As GroupByType, ByVal groupPerPerson As Boolean) As DataTable
            Dim keyColumns As New List(Of String)
            Select Case groupBy
                Case GroupByType.GroupByDue
                    keyColumns.Add("DuesKindID")
                Case GroupByType.GroupByGroup
                    keyColumns.Add("GroupID")
                Case Else
                    keyColumns.Add("PersonID")
            End Select
            If groupPerPerson AndAlso Not keyColumns.Contains("PersonID") Then keyColumns.Add("PersonID")
            Dim sums As String() = {"Amount", "Money", "PaidAmount", "PartialPaidAmount", "RemainigAmount", "RemainAmount", "OverPaidAmount"}
            Dim result As DataTable = rows.Clone()
            Dim byKey As New Dictionary(Of String, DataRow)
            For Each row As DataRow In rows.Rows
                Dim key As String = String.Join("|", keyColumns.Select(Function(column) DbString(row(column))))
                Dim target As DataRow = Nothing
                If byKey.TryGetValue(key, target) Then
                    For Each column As String In sums
                        target(column) = DbDouble(target(column)) + DbDouble(row(column))
                    Next
                Else
                    result.ImportRow(row)
                    byKey(key) = result.Rows(result.Rows.Count - 1)
                End If
            Next
            Return result
        End Function

        ''' <summary>
        ''' The unsettled dues of the person, oldest first: those issued to him and, when asked, the
        ''' owner's dues of the units he rents and the tenant's dues of the units he owns. A
        ''' person-unit keeps the dues of its unit; dues of a residence that ended come only with
        ''' oldResidents. Shared dues are among them whatever withShared, and forRemainingAmount (the
        ''' callers that sum what remains) reads the same list. Each due's Amount is what it still
        ''' asks (the receipt form shows and pays it), as is its A_RemainingAmount.
        ''' </summary>
        Public Shared Function GetPersonDues(ByVal personId As Integer, ByVal connectionString As String, ByVal personUnitId As Integer, ByVal ownerDuesForTenant As Boolean,
                                             ByVal tenantDuesForOwner As Boolean, ByVal withShared As Boolean, ByVal oldResidents As Boolean, ByVal forRemainingAmount As Boolean) As List(Of Due)
            Dim text As String = "SELECT d.*, k.DuesTypeID, k.Title AS KindTitle, IFNULL(u.UnitName, '') AS UnitName, pu.IsOwner, pu.Active FROM Dues d LEFT JOIN DuesKind k ON k.Id = d.DuesKindID " &
                "LEFT JOIN Unit u ON u.Id = d.UnitIDNew LEFT JOIN PersonUnit pu ON pu.ID = d.PersonUnitID WHERE IFNULL(d.Amount, 0) - IFNULL(d.PaidAmount, 0) > 0 AND (d.PersonID = ?"
            Dim values As New List(Of Object) From {personId}
            If ownerDuesForTenant Then text &= " OR pu.IsOwner = 1 AND d.UnitIDNew IN (SELECT UnitIDNew FROM PersonUnit WHERE PersonID = ? AND IsOwner = 0 AND Active = 1)" : values.Add(personId)
            If tenantDuesForOwner Then text &= " OR pu.IsOwner = 0 AND d.UnitIDNew IN (SELECT UnitIDNew FROM PersonUnit WHERE PersonID = ? AND IsOwner = 1 AND Active = 1)" : values.Add(personId)
            text &= ")"
            If personUnitId > 0 Then text &= " AND d.UnitIDNew = (SELECT UnitIDNew FROM PersonUnit WHERE ID = ?)" : values.Add(personUnitId)
            If Not oldResidents Then text &= " AND IFNULL(pu.Active, 1) = 1"
            Dim dues As New List(Of Due)
            For Each row As DataRow In Sql.Table(connectionString, text & " ORDER BY d.DuesDate, d.Id", values.ToArray()).Rows
                Dim due As Due = ToDue(row)
                due.A_DuesType = DbInteger(row("DuesTypeID"))
                due.A_RemainingAmount = due.Amount - due.PaidAmount
                due.Amount = due.A_RemainingAmount
                due.A_DueTitle = DbString(row("KindTitle"))
                due.A_UnitName = DbString(row("UnitName"))
                due.A_ForOwner = DbBoolean(row("IsOwner"))
                due.A_ForTenant = Not IsDBNull(row("IsOwner")) AndAlso Not due.A_ForOwner
                due.A_OldResident = Not IsDBNull(row("Active")) AndAlso Not DbBoolean(row("Active"))
                dues.Add(due)
            Next
            Return dues
        End Function

        Private Shared Function ToDue(ByVal row As DataRow) As Due
            Return New Due With {.Id = DbInteger(row("Id")), .Amount = DbDouble(row("Amount")), .PaidAmount = DbDouble(row("PaidAmount")), .Paid = DbBoolean(row("Paid")),
                .DuesDate = DbString(row("DuesDate")), .PersonId = DbInteger(row("PersonID")), .PersonUnitId = DbInteger(row("PersonUnitID")), .UnitIDNew = DbInteger(row("UnitIDNew")),
                .GroupId = DbInteger(row("GroupID")), .DuesKindId = DbInteger(row("DuesKindID")), .CostId = DbInteger(row("CostID")), .AdditionalTitle = DbString(row("AdditionalTitle")),
                .Comments = DbString(row("Comments")), .PaymentDeadline = DbString(row("PaymentDeadline")), .Shared = DbBoolean(row("Shared")), .NoPenalty = DbBoolean(row("NoPenalty"))}
        End Function

        ''' <summary>
        ''' What the person still owes on his unsettled dues of every type (on one person-unit's
        ''' unit when given).
        ''' </summary>
        Public Shared Function GetPersonDuesAmount(ByVal personId As Integer, ByVal duesType As BaseDuesType, ByVal connectionString As String, ByVal personUnitId As Integer) As Double
            Return GetPersonDues(personId, connectionString, personUnitId, False, False, False, True, True).Sum(Function(due) due.A_RemainingAmount)
        End Function

        ''' <summary>
        ''' What is still owed on the unit's dues of every type.
        ''' </summary>
        Public Shared Function GetUnitDuesAmount(ByVal unitId As Integer, ByVal duesType As BaseDuesType, ByVal connectionString As String) As Double
            Return DbDouble(Sql.Scalar(connectionString, "SELECT SUM(IFNULL(Amount, 0) - IFNULL(PaidAmount, 0)) FROM Dues WHERE UnitIDNew = ? AND Paid = 0", unitId))
        End Function

        ''' <summary>
        ''' How many dues are stored (the forms compare it with the trial's cap).
        ''' </summary>
        Public Shared Function GetCount(ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Dues"))
        End Function

        Public Shared Function GetDueEntity(ByVal id As Integer, ByVal connectionString As String) As DueEntity
            Return Stored.Fetched(New DueEntity(id), connectionString)
        End Function

        ''' <summary>
        ''' The payments made on the due: receipt number, date and the part paid.
        ''' </summary>
        Public Shared Function GetPaymentsHistory(ByVal dueId As Integer, ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT m.ID, m.ResidNo, d.PayDate AS PaymentDate, d.PartialAmount AS PaidAmount FROM RecMoneyDetails d " &
                             "JOIN RecMoney m ON m.ID = d.RecMoneyID WHERE d.DuesID = ? AND d.IsCanceled = 0 ORDER BY d.PayDate, d.ID", dueId)
        End Function

        ''' <summary>
        ''' Whether a monthly charge is stored in the month ("yyyy/MM").
        ''' </summary>
        Public Shared Function IsMonthlychargeInserted(ByVal yearMonth As String, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Dues WHERE DuesKindID = ? AND DuesDate LIKE ?", MonthlyChargeKindId, yearMonth & "%")) > 0
        End Function

        ''' <summary>
        ''' The date of the last monthly charge stored, "" when there is none.
        ''' </summary>
        Public Shared Function GetLastInsertedMonthlyCharge(ByVal connectionString As String) As String
            Return DbString(Sql.Scalar(connectionString, "SELECT MAX(DuesDate) FROM Dues WHERE DuesKindID = ?", MonthlyChargeKindId))
        End Function

        ''' <summary>
        ''' The year of the first monthly charge stored, this year when there is none.
        ''' </summary>
        Public Shared Function Get1stMonthlyChargeYear(ByVal connectionString As String) As Integer
            Dim first As String = DbString(Sql.Scalar(connectionString, "SELECT MIN(DuesDate) FROM Dues WHERE DuesKindID = ?", MonthlyChargeKindId))
            If first.Length < 4 Then first = PersianTools.GetPersianDate(Now)
            Return CInt(first.Substring(0, 4))
        End Function

        ''' <summary>
        ''' Stores the new dues, unsettled, and gives them back with their ids.
        ''' </summary>
        Public Shared Function InsertMultiDueEntity(ByVal dues As List(Of Due), ByVal userId As Integer, ByVal connectionString As String) As List(Of Due)
            Return Insert(dues, False, userId, connectionString)
        End Function

        Private Shared Function Insert(ByVal dues As List(Of Due), ByVal systematic As Boolean, ByVal userId As Integer, ByVal connectionString As String) As List(Of Due)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.StartTransaction(IsolationLevel.ReadCommitted, "InsertDues")
                For Each due As Due In dues
                    Dim entity As New DueEntity With {.Amount = due.Amount, .PaidAmount = due.PaidAmount, .Paid = False, .DuesDate = due.DuesDate, .PersonId = due.PersonId,
                        .PersonUnitId = due.PersonUnitId, .UnitIdnew = due.UnitIDNew, .GroupId = due.GroupId, .DuesKindId = due.DuesKindId, .AdditionalTitle = due.AdditionalTitle,
                        .Comments = due.Comments, .PaymentDeadline = due.PaymentDeadline, .Shared = due.Shared, .NoPenalty = due.NoPenalty, .IsSystematic = systematic,
                        .InsertDate = PersianTools.GetPersianDate(Now), .InsertPersonId = userId}
                    If due.CostId > 0 Then entity.CostId = due.CostId
                    adapter.SaveEntity(entity)
                    due.Id = entity.Id
                Next
                adapter.Commit()
            End Using
            Return dues
        End Function

        ''' <summary>
        ''' Stores a due of the kind for each row of the table optDueAdd builds (its unit, the
        ''' unit's group, the payer, the person-unit it is for and the amount to pay, under the
        ''' column names that form gives them), and gives them back with their ids.
        ''' </summary>
        Public Shared Function InsertMultiDue(ByVal rows As DataTable, ByVal duesKindId As Integer, ByVal additionalTitle As String, ByVal groupId As Integer, ByVal dueDate As String,
                                              ByVal comment As String, ByVal noPenalty As Boolean, ByVal paymentDeadline As String, ByVal userId As Integer, ByVal connectionString As String) As List(Of Due)
            Dim dues As New List(Of Due)
            For Each row As DataRow In rows.Rows
                Dim unitGroup As Integer = DbInteger(row(A.StrReg.GetReg("CoreDuesUnitGroupId122731")))
                dues.Add(New Due With {.UnitIDNew = DbInteger(row(A.StrReg.GetReg("CoreDuesUnitId122718"))), .GroupId = If(unitGroup > 0, unitGroup, groupId),
                    .PersonId = DbInteger(row(A.StrReg.GetReg("CoreDuesPayerId122746"))), .PersonUnitId = DbInteger(row(A.StrReg.GetReg("CoreDuesDuesFor122763"))),
                    .Amount = DbDouble(row(A.StrReg.GetReg("CorePaymentRemainAmount122977"))), .DuesKindId = duesKindId, .AdditionalTitle = additionalTitle,
                    .DuesDate = dueDate, .Comments = comment, .NoPenalty = noPenalty, .PaymentDeadline = paymentDeadline})
            Next
            Return Insert(dues, False, userId, connectionString)
        End Function

        ''' <summary>
        ''' Stores the monthly charge calculated by ChargeCalculation.Calculate (its rows with an
        ''' amount above zero) as systematic dues of the monthly charge kind, titled and dated as
        ''' given, and gives them back with their ids.
        ''' </summary>
        Public Shared Function InsertMonthlyCharge(ByVal charges As DataTable, ByVal dueDate As String, ByVal title As String, ByVal paymentDeadline As String, ByVal userId As Integer, ByVal connectionString As String) As List(Of Due)
            Dim dues As New List(Of Due)
            For Each row As DataRow In charges.Rows
                If DbDouble(row("Amount")) > 0 Then
                    dues.Add(New Due With {.UnitIDNew = DbInteger(row("UnitID")), .GroupId = DbInteger(row("GroupID")), .PersonId = DbInteger(row("PersonID")),
                        .PersonUnitId = DbInteger(row("PersonUnitID")), .Amount = DbDouble(row("Amount")), .DuesKindId = MonthlyChargeKindId, .AdditionalTitle = title,
                        .DuesDate = dueDate, .Comments = DbString(row("Comments")), .PaymentDeadline = paymentDeadline})
                End If
            Next
            Return Insert(dues, True, userId, connectionString)
        End Function

        ''' <summary>
        ''' Settled when what was paid covers the amount; the settling date is kept while it stays so.
        ''' </summary>
        Friend Shared Sub SetPaidState(ByVal entity As DueEntity, ByVal paidDate As String)
            entity.Paid = entity.PaidAmount.GetValueOrDefault() >= entity.Amount.GetValueOrDefault()
            If Not entity.Paid Then
                entity.PaidDate = Nothing
            ElseIf String.IsNullOrEmpty(entity.PaidDate) Then
                entity.PaidDate = paidDate
            End If
        End Sub

        ''' <summary>
        ''' Changes the due; its settled state follows the new amount.
        ''' </summary>
        Public Shared Sub Modify(ByVal id As Integer, ByVal amount As Long, ByVal duesKindId As Integer, ByVal additionalTitle As String, ByVal dueDate As String, ByVal comment As String,
                                 ByVal personId As Integer, ByVal personUnitId As Integer, ByVal paymentDeadline As String, ByVal groupId As Integer, ByVal noPenalty As Boolean,
                                 ByVal userId As Integer, ByVal connectionString As String)
            Dim entity As DueEntity = GetDueEntity(id, connectionString)
            entity.Amount = amount
            entity.DuesKindId = duesKindId
            entity.AdditionalTitle = additionalTitle
            entity.DuesDate = dueDate
            entity.Comments = comment
            entity.PersonId = personId
            entity.PersonUnitId = If(personUnitId > 0, personUnitId, New Integer?)
            entity.PaymentDeadline = paymentDeadline
            entity.GroupId = groupId
            entity.NoPenalty = noPenalty
            Save(entity, userId, connectionString)
        End Sub

        ''' <summary>
        ''' Changes the given fields of each due: a kind above 0, a non-empty title, date, comment,
        ''' deadline or no-penalty text ("True"/"False"), and the amount raised or lowered by the
        ''' increment and decrement.
        ''' </summary>
        Public Shared Sub ModifyMultiple(ByVal ids As List(Of Integer), ByVal duesKindId As Integer, ByVal additionalTitle As String, ByVal increment As Double, ByVal decrement As Double,
                                         ByVal dueDate As String, ByVal comment As String, ByVal paymentDeadline As String, ByVal noPenalty As String, ByVal userId As Integer, ByVal connectionString As String)
            For Each id As Integer In ids
                Dim entity As DueEntity = GetDueEntity(id, connectionString)
                If duesKindId > 0 Then entity.DuesKindId = duesKindId
                If additionalTitle <> "" Then entity.AdditionalTitle = additionalTitle
                If increment <> 0 OrElse decrement <> 0 Then entity.Amount = entity.Amount.GetValueOrDefault() + increment - decrement
                If dueDate <> "" Then entity.DuesDate = dueDate
                If comment <> "" Then entity.Comments = comment
                If paymentDeadline <> "" Then entity.PaymentDeadline = paymentDeadline
                If noPenalty <> "" Then entity.NoPenalty = CBool(noPenalty)
                Save(entity, userId, connectionString)
            Next
        End Sub

        Private Shared Sub Save(ByVal entity As DueEntity, ByVal userId As Integer, ByVal connectionString As String)
            entity.UpdateDate = PersianTools.GetPersianDate(Now)
            entity.UpdatePersonId = userId
            SetPaidState(entity, entity.UpdateDate)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(entity)
            End Using
        End Sub

        ''' <summary>
        ''' Splits the due in two: the first part keeps the due, with what was paid on it, for the
        ''' first person; the second is a new unsettled due for the second person. The second part
        ''' may not pass what is left of the due once the first part is taken.
        ''' </summary>
        Public Shared Sub Split(ByVal dueId As Integer, ByVal person1 As Integer, ByVal personUnit1 As Integer, ByVal amount1 As Double, ByVal comment1 As String,
                                ByVal person2 As Integer, ByVal personUnit2 As Integer, ByVal amount2 As Double, ByVal comment2 As String, ByVal userId As Integer, ByVal connectionString As String)
            Dim entity As DueEntity = GetDueEntity(dueId, connectionString)
            Dim total As Double = entity.Amount.GetValueOrDefault()
            If amount1 > total Then Throw New Exception("مبلغ قابل تفکیک قطعه 1، بیش از مقدار باقیمانده است")
            If amount1 + amount2 > total Then Throw New Exception("مبلغ قابل تفکیک قطعه 2، بیش از مقدار باقیمانده است")
            Dim second As New Due With {.Amount = amount2, .DuesDate = entity.DuesDate, .PersonId = person2, .PersonUnitId = personUnit2, .UnitIDNew = entity.UnitIdnew.GetValueOrDefault(),
                .GroupId = entity.GroupId.GetValueOrDefault(), .DuesKindId = entity.DuesKindId.GetValueOrDefault(), .CostId = entity.CostId.GetValueOrDefault(),
                .AdditionalTitle = entity.AdditionalTitle, .Comments = comment2, .PaymentDeadline = entity.PaymentDeadline, .Shared = entity.Shared, .NoPenalty = entity.NoPenalty}
            entity.PersonId = person1
            entity.PersonUnitId = If(personUnit1 > 0, personUnit1, New Integer?)
            entity.Amount = amount1
            entity.Comments = comment1
            Save(entity, userId, connectionString)
            Insert(New List(Of Due) From {second}, entity.IsSystematic, userId, connectionString)
        End Sub

        ''' <summary>
        ''' Deletes the dues with their discounts and penalty records; what their payers had paid on
        ''' them goes back to the payers' credit.
        ''' </summary>
        Public Shared Sub Delete(ByVal ids As ArrayList, ByVal userId As Integer, ByVal connectionString As String)
            Const PaidParts As String = " FROM RecMoneyDetails r JOIN RecMoney m ON m.ID = r.RecMoneyID WHERE r.DuesID = ? AND r.IsCanceled = 0"
            For Each id As Integer In ids
                Sql.Execute(connectionString, "UPDATE Persons SET Credit = IFNULL(Credit, 0) + (SELECT SUM(r.PartialAmount)" & PaidParts & " AND m.PayerID = Persons.ID) " &
                            "WHERE ID IN (SELECT m.PayerID" & PaidParts & ")", id, id)
                Sql.Execute(connectionString, "UPDATE RecMoneyDetails SET IsCanceled = 1, UpdatePersonID = ? WHERE DuesID = ?", userId, id)
                For Each table As String In {"Discount", "DuesPenaltyProfileStatus", "PenaltyDues"}
                    Sql.Execute(connectionString, "DELETE FROM " & table & " WHERE DuesID = ?", id)
                Next
                Sql.Execute(connectionString, "DELETE FROM Dues WHERE Id = ?", id)
            Next
        End Sub

        ''' <summary>
        ''' Clears the penalty profiles' records of the dues, so their penalties count afresh.
        ''' </summary>
        Public Shared Sub DeleteDuesPenaltyProfileStatus(ByVal ids As ArrayList, ByVal userId As Integer, ByVal connectionString As String)
            For Each id As Integer In ids
                Sql.Execute(connectionString, "DELETE FROM DuesPenaltyProfileStatus WHERE DuesID = ?", id)
            Next
        End Sub

        ''' <summary>
        ''' Stores the receipts that hand an income (a due) out to the persons as credit, raises
        ''' each person's credit by his receipt, and stores the cost that books the income paid out.
        ''' A receipt's comment starts with the income's id, where the bills (optGhabzCharge) read it.
        ''' </summary>
        Public Shared Sub DispenseIncome(ByVal incomes As ArrayList, ByVal persons As ArrayList, ByVal cost As CostEntity, ByVal incomeId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Dim today As String = PersianTools.GetPersianDate(Now)
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.StartTransaction(IsolationLevel.ReadCommitted, "DispenseIncome")
                For index As Integer = 0 To incomes.Count - 1
                    Dim income As RecMoneyEntity = incomes(index)
                    Dim person As New PersonEntity(CInt(persons(index).Id))
                    adapter.FetchEntity(person)
                    income.OldCredit = person.Credit.GetValueOrDefault()
                    person.Credit = income.OldCredit + income.Amount
                    income.NewCredit = person.Credit
                    income.ExtraPaid = income.Amount
                    income.Comment = "شناسه تاریخچه شارژ: " & incomeId & " ماه " & income.Comment
                    income.ResidNo = Payments.NextReceiptNumber(adapter, userId)
                    income.InsertDate = today
                    income.InsertPersonId = userId
                    adapter.SaveEntity(income, True)
                    adapter.SaveEntity(New RecMoneyDetailEntity With {.RecMoneyId = income.Id, .IncomeId_ = incomeId, .PartialAmount = income.Amount, .PayDate = income.RecDate,
                                       .IsCanceled = False, .InsertDate = today, .InsertPersonId = userId})
                    adapter.SaveEntity(person)
                Next
                cost.InsertDate = today
                cost.InsertPersonId = userId
                adapter.SaveEntity(cost)
                adapter.Commit()
            End Using
        End Sub

        ''' <summary>
        ''' The income receipts handed out to the person (pay kind "شارژ") dated in the month, given as
        ''' "yyyy/MM*".
        ''' </summary>
        Public Shared Function GetDispensedIncomeForUnit(ByVal personId As Integer, ByVal month As String, ByVal connectionString As String) As EntityCollection(Of RecMoneyEntity)
            Return Stored.Collection(Of RecMoneyEntity)(connectionString, RecMoneyFields.PayerId = personId, RecMoneyFields.PayKind = "شارژ", RecMoneyFields.IsCancel = False,
                                                        RecMoneyFields.RecDate Mod month.Replace("*", "%"))
        End Function

    End Class

End Namespace
