Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.HelperClasses

Namespace Core.Access

    ''' <summary>
    ''' Who owns and who rents each unit, in the PersonUnit table: one row a period, the owner's
    ''' (IsOwner) or a tenant's, active while it lasts. The resident of a unit is its active tenant,
    ''' or its active owner while it has none.
    ''' </summary>
    Public Class PersonUnit

        ''' <summary>
        ''' A person's period in a unit, with the person, the unit and its group.
        ''' </summary>
        Private Const Periods As String = "SELECT pu.ID, pu.ID AS PersonUnitID, pu.PersonID, pu.PersonID AS UnitWithPerson, p.Name, p.Name AS Value, p.Name AS NamePerson, pu.PersonID AS PaperID, pu.UnitIDNew AS UnitID, pu.UnitIDNew, u.UnitName, u.UnitName AS UnitNo, u.GroupID, u.GroupID AS UnitGroupId, g.Name AS GroupName, g.Name AS PageNo, g.Name || ' / ' || u.UnitName AS PersonUnitName, pu.IsOwner, pu.Active AS IsActive, pu.Active AS UnitStatus, pu.PersonCount, pu.EntryDate, pu.EndDate, pu.OwnerID AS OwnerName, pu.RealState AS OwnerRealState, pu.Portion FROM PersonUnit pu LEFT JOIN Persons p ON p.ID = pu.PersonID LEFT JOIN Unit u ON u.Id = pu.UnitIDNew LEFT JOIN Groups g ON g.ID = u.GroupID WHERE 1 = 1"

        ''' <summary>
        ''' The SQL condition on a PersonUnit row (under the alias given) for the owner and active
        ''' filters: owners, tenants, each unit's resident (LastOwner, as GetResident gives it) or
        ''' all; active, ended or both periods.
        ''' </summary>
        Friend Shared Function Filter(ByVal owner As OwnerStatus, ByVal active As ActiveStatus, Optional ByVal tableAlias As String = "") As String
            Dim condition As String = ""
            Select Case owner
                Case OwnerStatus.Owner, OwnerStatus.Ceo
                    condition &= " AND " & tableAlias & "IsOwner = 1"
                Case OwnerStatus.LastOwner
                    condition &= " AND " & tableAlias & "ID IN (SELECT (SELECT x.ID FROM PersonUnit x WHERE x.UnitIDNew = r.Id AND x.Active = 1 ORDER BY x.IsOwner, x.ID DESC LIMIT 1) FROM Unit r)"
                Case OwnerStatus.Tenant, OwnerStatus.Moein
                    condition &= " AND " & tableAlias & "IsOwner = 0"
            End Select
            Select Case active
                Case ActiveStatus.Active, ActiveStatus.Actives, ActiveStatus.LastResidence
                    condition &= " AND " & tableAlias & "Active = 1"
                Case ActiveStatus.InActives
                    condition &= " AND " & tableAlias & "Active = 0"
            End Select
            Return condition
        End Function

        ''' <summary>
        ''' The periods of owners or tenants, of the unit or, for unit 0, of every unit.
        ''' </summary>
        Public Shared Function GetPersonUnits(ByVal owner As OwnerStatus, ByVal active As ActiveStatus, ByVal connectionString As String, Optional ByVal unitId As Integer = 0) As DataTable
            If unitId > 0 Then Return Sql.Table(connectionString, Periods & Filter(owner, active, "pu.") & " AND pu.UnitIDNew = ? ORDER BY pu.IsOwner DESC, pu.EntryDate, pu.ID", unitId)
            Return Sql.Table(connectionString, Periods & Filter(owner, active, "pu.") & " ORDER BY u.GroupID, u.UnitName, pu.ID")
        End Function

        ''' <summary>
        ''' The person's periods in units of the group (every group for 0), only the active ones
        ''' when onlyActive is set. optDueAdd reads a period's unit, group and id also under names
        ''' of the hidden string table.
        ''' </summary>
        Public Shared Function GetUnitsOfPerson(ByVal personId As Integer, ByVal connectionString As String, ByVal groupId As Integer, ByVal onlyActive As Boolean) As DataTable
            ' The receipt form's unit look-up reads these columns by their Persian names.
            Dim units As DataTable = Sql.Table(connectionString, Periods.Replace(" FROM PersonUnit pu", ", pu.ID AS [ردیف], g.Name AS [شرح گروه], u.UnitName AS [واحد مسکونی], u.UnitCode AS [شماره واحد مسکونی], u.UnitName AS DoorNo, pu.Active = 0 AS IsDisable FROM PersonUnit pu") & If(onlyActive, " AND pu.Active = 1", "") & " AND pu.PersonID = ? AND (? = 0 OR u.GroupID = ?) ORDER BY pu.Active DESC, pu.ID", personId, groupId, groupId)
            units.Columns.Add(A.StrReg.GetReg("PersonId49168"), GetType(Integer), "UnitID")
            units.Columns.Add(A.StrReg.GetReg("UnitId41089"), GetType(Integer), "GroupID")
            units.Columns.Add(A.StrReg.GetReg("StatusId187"), GetType(Integer), "ID")
            Return units
        End Function

        ''' <summary>
        ''' The id of the unit's active owner period, or -1 when it has none.
        ''' </summary>
        Public Shared Function GetOwner(ByVal unitId As Integer, ByVal connectionString As String) As Integer
            Return ActivePeriod(unitId, " AND IsOwner = 1", connectionString)
        End Function

        ''' <summary>
        ''' The id of the unit's active tenant period, or -1 when it has none.
        ''' </summary>
        Public Shared Function GetTenant(ByVal unitId As Integer, ByVal connectionString As String) As Integer
            Return ActivePeriod(unitId, " AND IsOwner = 0", connectionString)
        End Function

        ''' <summary>
        ''' The id of the period of whoever lives in the unit: its tenant, else its owner; -1 for none.
        ''' </summary>
        Public Shared Function GetResident(ByVal unitId As Integer, ByVal connectionString As String) As Integer
            Return ActivePeriod(unitId, "", connectionString)
        End Function

        Private Shared Function ActivePeriod(ByVal unitId As Integer, ByVal condition As String, ByVal connectionString As String) As Integer
            Return ValueOr(Sql.Scalar(connectionString, "SELECT ID FROM PersonUnit WHERE UnitIDNew = ? AND Active = 1" & condition & " ORDER BY IsOwner, ID DESC LIMIT 1", unitId), -1)
        End Function

        ''' <summary>
        ''' The number of people living in the unit, as its resident's period gives it.
        ''' </summary>
        Public Shared Function ActivePersonCount(ByVal unitId As Integer, ByVal connectionString As String) As Integer
            Return ValueOr(Sql.Scalar(connectionString, "SELECT PersonCount FROM PersonUnit WHERE ID = ?", GetResident(unitId, connectionString)), 0)
        End Function

        ''' <summary>
        ''' The person of the period, or 0 when there is no such period.
        ''' </summary>
        Public Shared Function GetPersonID(ByVal personUnitId As Integer, ByVal connectionString As String) As Integer
            Return ValueOr(Sql.Scalar(connectionString, "SELECT PersonID FROM PersonUnit WHERE ID = ?", personUnitId), 0)
        End Function

        Public Shared Function GetPersonUnitEntity(ByVal personUnitId As Integer, ByVal connectionString As String) As PersonUnitEntity
            Dim entity As New PersonUnitEntity(personUnitId)
            If Not New DataAccessAdapter(connectionString).FetchEntity(entity) Then Return Nothing
            Return entity
        End Function

        ''' <summary>
        ''' The person's period in the unit: the active one, else the latest; Nothing when he has
        ''' none there.
        ''' </summary>
        Public Shared Function GetPersonUnit(ByVal unitId As Integer, ByVal personId As Integer, ByVal connectionString As String) As PersonUnitEntity
            Return Stored.Collection(Of PersonUnitEntity)(connectionString, PersonUnitFields.UnitIdnew = unitId, PersonUnitFields.PersonId = personId).OrderByDescending(Function(period) period.Active).ThenByDescending(Function(period) period.Id).FirstOrDefault()
        End Function

        ''' <summary>
        ''' The people with their periods in units, one row a period (a person without one gets a
        ''' row of his own unless onlyWithUnits or onlyActiveOwnerTenant is set). UnitCode names the
        ''' unit, with formerText after an ended period. The filters: periods of the owner or tenant
        ''' kind of personType, only active ones unless withHistory, none in exceptUnitId or in
        ''' empty units (unless withEmptyUnits), only in the group or unit when given, only the
        ''' person when given, and the program's users only with withSystemPersons.
        ''' </summary>
        Public Shared Function GetPersonsWithUnits(ByVal onlyActiveOwnerTenant As Boolean, Optional ByVal formerText As String = "", Optional ByVal connectionString As String = "", Optional ByVal exceptUnitId As Integer = 0, Optional ByVal personId As Integer = 0, Optional ByVal groupId As Integer = 0, Optional ByVal onlyWithUnits As Boolean = False, Optional ByVal personType As PersonType = PersonType.All, Optional ByVal withEmptyUnits As Boolean = True, Optional ByVal exceptPersonType As PersonType = PersonType.All, Optional ByVal withHistory As Boolean = True, Optional ByVal withSystemPersons As Boolean = False, Optional ByVal unitId As Integer = 0, Optional ByVal last As Boolean = False) As DataTable
            Dim onPeriod As String = ""
            Select Case personType
                Case PersonType.Owner, PersonType.OnlyProprietor, PersonType.OnlyOwnerDefacto
                    onPeriod &= " AND l.IsOwner = 1"
                Case PersonType.Tenant, PersonType.OnlyTenant, PersonType.OnlyTenantDefacto
                    onPeriod &= " AND l.IsOwner = 0"
            End Select
            If onlyActiveOwnerTenant Or Not withHistory Then onPeriod &= " AND l.Active = 1"
            If Not withEmptyUnits Then onPeriod &= " AND l.IsEmpty = 0"
            Dim where As String = If(withSystemPersons, "", " AND COALESCE(p.UserName, '') = ''")
            If onlyActiveOwnerTenant Or onlyWithUnits Then where &= " AND l.ID IS NOT NULL"
            Dim unitCode As String = "l.UnitName || CASE WHEN l.Active = 0 THEN ' (' || ? || ')' ELSE '' END"
            Return Sql.Table(connectionString, "SELECT p.ID, p.ID AS PersonID, p.ID AS [شناسه], p.Name, p.Name AS FullName, p.Name AS Title, p.Name AS [نام], p.ID AS [آی_دی], p.Name AS [شرح], p.ID AS [ردیف], p.Name AS [نام کامل], p.Mobile1, p.Phone AS Bizcode, TRIM(COALESCE(p.Mobile1, '') || ' ' || COALESCE(p.Mobile2, '')) AS Tel, p.BankAccount, p.Credit, '' AS ChequeOwner, '' AS FamilyName, l.ID AS PersonUnitID, l.UnitIDNew AS UnitID, l.GroupID, l.GroupName, " &
                             unitCode & " AS UnitCode, l.UnitName AS [څUnitCode], l.GroupName AS [څBlockCode], CASE WHEN l.IsOwner = 1 THEN " & unitCode & " END AS Owner, CASE WHEN l.IsOwner = 0 THEN " & unitCode & " END AS Tenant, " &
                             "IFNULL(CASE WHEN l.IsOwner = 1 THEN l.UnitName END, '') AS [املاک مالک], IFNULL(CASE WHEN l.IsOwner = 0 THEN l.UnitName END, '') AS [املاک مشتری] " &
                             "FROM Persons p LEFT JOIN (SELECT pu.*, u.UnitName, u.GroupID, u.IsEmpty, g.Name AS GroupName FROM PersonUnit pu JOIN Unit u ON u.Id = pu.UnitIDNew LEFT JOIN Groups g ON g.ID = u.GroupID) l " &
                             "ON l.PersonID = p.ID AND l.UnitIDNew <> ? AND (? = 0 OR l.GroupID = ?) AND (? = 0 OR l.UnitIDNew = ?)" & onPeriod & " WHERE (? = 0 OR p.ID = ?)" & where & " ORDER BY p.Name, p.ID, l.Active DESC",
                             formerText, formerText, formerText, exceptUnitId, groupId, groupId, unitId, unitId, personId, personId)
        End Function

        ''' <summary>
        ''' The units of the group (every group for 0) with their current persons, or with every
        ''' person they had unless onlyCurrent: one row a period, a unit without one in a row of its own.
        ''' </summary>
        Public Shared Function GetUnitsWithItsPersons(ByVal onlyCurrent As Boolean, ByVal connectionString As String, ByVal groupId As Integer, ByVal personId As Integer) As DataTable
            Return Sql.Table(connectionString, "SELECT u.Id AS UnitID, u.UnitName, u.GroupID, g.Name AS GroupName, u.IsEmpty, pu.ID AS PersonUnitID, pu.PersonID, p.Name, pu.IsOwner, pu.Active, pu.PersonCount FROM Unit u LEFT JOIN Groups g ON g.ID = u.GroupID " &
                             "LEFT JOIN PersonUnit pu ON pu.UnitIDNew = u.Id" & If(onlyCurrent, " AND pu.Active = 1", "") & " AND (? = 0 OR pu.PersonID = ?) LEFT JOIN Persons p ON p.ID = pu.PersonID WHERE (? = 0 OR u.GroupID = ?) ORDER BY u.GroupID, u.UnitName, pu.IsOwner DESC",
                             personId, personId, groupId, groupId)
        End Function

        ''' <summary>
        ''' Stores the fields set on the period over the stored period with its id.
        ''' </summary>
        Public Shared Sub Update(ByVal period As PersonUnitEntity, ByVal userId As Integer, ByVal connectionString As String)
            Stored.Save(period, userId, connectionString, True)
        End Sub

        ''' <summary>
        ''' Sets the owner of the unit's active tenants to the unit's active owner.
        ''' </summary>
        Public Shared Sub UpdateOwnerofTenant(ByVal unitId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE PersonUnit SET OwnerID = (SELECT PersonID FROM PersonUnit WHERE ID = ?), UpdatePersonID = ?, UpdateDate = ? WHERE UnitIDNew = ? AND IsOwner = 0 AND Active = 1",
                        GetOwner(unitId, connectionString), userId, PersianTools.GetPersianDate(Date.Now), unitId)
        End Sub

        ''' <summary>
        ''' Deletes the period; one that still has its person's assets, or tenants whose owner its
        ''' person is in the unit, is refused with the message the unit file tells apart.
        ''' </summary>
        Public Shared Sub Delete(ByVal personUnitId As Integer, ByVal userId As Integer, ByVal connectionString As String)
            If CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM PersonAsset WHERE PersonUnitID = ?", personUnitId)) > 0 Then Throw New Exception(R.i.str_4_CanNotDeleteThisOwner_HaveAsset)
            If CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM PersonUnit t JOIN PersonUnit p ON p.ID = ? WHERE t.IsOwner = 0 AND t.ID <> p.ID AND t.UnitIDNew = p.UnitIDNew AND t.OwnerID = p.PersonID", personUnitId)) > 0 Then Throw New Exception(R.i.str_4_CanNotDeleteThisPersonUnit_HaveSubTenants)
            Dim adapter As New DataAccessAdapter(connectionString)
            adapter.DeleteEntity(New PersonUnitEntity(personUnitId))
        End Sub

    End Class

End Namespace
