Namespace Core.Access

    ''' <summary>
    ''' The units (apartments and shops) of the complex's groups, in the Unit table.
    ''' </summary>
    Public Class Units

        Private Const UnitsWithGroup As String = "SELECT u.*, u.Id AS UnitID, u.UnitName AS UnitNum, g.Name AS GroupName, u.Id AS [کد واحد], g.Name AS [گروه], u.UnitName AS [شماره واحد], u.stage AS [طبقه], u.Metraj AS [متراژ], u.IsEmpty AS [واحد تخلیه شده], u.NoCharge AS [عدم محاسبه شارژ], g.Name AS UnitgroupTitle, u.UnitName AS UnitTitle, CASE WHEN u.IsEmpty THEN 'خالی' ELSE 'پر' END AS TenantStatusTitle FROM Unit u LEFT JOIN Groups g ON g.ID = u.GroupID WHERE (? = 0 OR u.GroupID = ?)"

        ''' <summary>
        ''' The number of units, which the start checks against the licence's limit.
        ''' </summary>
        Public Shared Function GetUnitsCount(ByVal connectionString As String) As Integer
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Unit"))
        End Function

        ''' <summary>
        ''' The unit, or Nothing when no unit has the id.
        ''' </summary>
        Public Shared Function GetUnitById(ByVal unitId As Integer, ByVal connectionString As String) As Unit
            Return ToList(Of Unit)(Sql.Table(connectionString, UnitsWithGroup & " AND u.Id = ?", 0, 0, unitId)).FirstOrDefault()
        End Function

        ''' <summary>
        ''' The units of the group (every group for 0) that the empty filter lets through.
        ''' </summary>
        Public Shared Function GetUnitsOfGroup(ByVal groupId As Integer, ByVal empty As EmptyStatus, ByVal connectionString As String) As List(Of Unit)
            Return ToList(Of Unit)(GetUnitsAsDataTable(groupId, connectionString, True, empty))
        End Function

        ''' <summary>
        ''' The units of the group (every group for 0) with every column and their group's name;
        ''' the units that pay no charge only with withNoChargeUnits. The multi-unit selector reads the
        ''' columns under their Persian names.
        ''' </summary>
        Public Shared Function GetUnitsAsDataTable(ByVal groupId As Integer, ByVal connectionString As String, ByVal withNoChargeUnits As Boolean, ByVal empty As EmptyStatus) As DataTable
            Dim condition As String = If(withNoChargeUnits, "", " AND u.NoCharge = 0")
            Select Case empty
                Case EmptyStatus.OnlyEmpty
                    condition &= " AND u.IsEmpty = 1"
                Case EmptyStatus.OnlyFilled, EmptyStatus.OnlyNotEmptyUnit, EmptyStatus.MozayanOut
                    condition &= " AND u.IsEmpty = 0"
            End Select
            Return Sql.Table(connectionString, UnitsWithGroup & condition & " ORDER BY u.GroupID, u.Id", groupId, groupId)
        End Function

        ''' <summary>
        ''' Every unit under the name a list shows it by: its group's name before it when
        ''' withGroupName is set.
        ''' </summary>
        Public Shared Function GetUnitsWithCommonFields(ByVal withGroupName As Boolean, ByVal connectionString As String) As DataTable
            Dim name As String = If(withGroupName, "COALESCE(g.Name || ' / ', '') || u.UnitName", "u.UnitName")
            Return Sql.Table(connectionString, "SELECT u.Id, u.Id AS [شناسه واحد], u.UnitName, u.GroupID, g.Name AS GroupName, " & name & " AS Name, " & name & " AS Number, " & name & " AS NameWithTitle, " & name & " AS UnitIdNameAndPostOFUnit FROM Unit u LEFT JOIN Groups g ON g.ID = u.GroupID ORDER BY u.GroupID, u.Id")
        End Function

    End Class

End Namespace
