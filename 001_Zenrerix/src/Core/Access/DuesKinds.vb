Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

Namespace Core.Access

    ''' <summary>
    ''' The catalogue of dues kinds (DuesKind), each under a dues type (DuesType).
    ''' </summary>
    Public Class DuesKinds

        ''' <summary>
        ''' The dues types the program itself issues (not offered where kinds are managed).
        ''' </summary>
        Private Shared ReadOnly SystemDuesTypes As Integer() = {6, 9}

        ''' <summary>
        ''' The kinds as a table: KindID (also ID), TopGroup, Group, Title, their joined FullName,
        ''' IsSystematic, HavePenalty, DuesTypeID and the type's title DuesType (the columns the kinds
        ''' grid and the kind look-ups show). The type All, AnyType, DuesKinds, None or Nothing takes
        ''' every type; another value is read as a DuesType id. Systematic kinds come only with
        ''' withSystematic, the program's own types only with withSystemTypes; an empty top group or
        ''' group filters nothing.
        ''' </summary>
        Public Shared Function GetDuesKindsAsDataTable(Optional ByVal duesType As BaseDuesType = BaseDuesType.All, Optional ByVal withSystematic As Boolean = True, Optional ByVal withSystemTypes As Boolean = False, Optional ByVal connectionString As String = "", Optional ByVal topGroup As String = "", Optional ByVal group As String = "") As DataTable
            Dim text As String = "SELECT k.Id AS KindID, k.Id AS ID, IFNULL(k.TopGroup, '') AS TopGroup, IFNULL(k.[Group], '') AS [Group], k.TopGroup AS TopGroupTitle, k.TopGroup AS OwnerDuesKindTitle, k.[Group] AS GroupTitle, k.[Group] AS groups, k.Title, k.Title AS Name, " &
                "CASE WHEN IFNULL(k.TopGroup, '') <> '' THEN k.TopGroup || ':' ELSE '' END || CASE WHEN IFNULL(k.[Group], '') <> '' THEN k.[Group] || ':' ELSE '' END || k.Title AS FullName, " &
                "k.IsSystematic, k.HavePenalty, k.DuesTypeID, t.Title AS DuesType FROM DuesKind k LEFT JOIN DuesType t ON t.Id = k.DuesTypeID WHERE 1 = 1"
            Dim values As New List(Of Object)
            Select Case duesType
                Case BaseDuesType.All, BaseDuesType.AnyType, BaseDuesType.DuesKinds, BaseDuesType.None, BaseDuesType.Nothing
                Case Else
                    text &= " AND k.DuesTypeID = ?"
                    values.Add(CInt(duesType))
            End Select
            If Not withSystematic Then text &= " AND k.IsSystematic = 0"
            If Not withSystemTypes Then text &= " AND IFNULL(k.DuesTypeID, 0) NOT IN (" & String.Join(", ", SystemDuesTypes) & ")"
            If Not String.IsNullOrEmpty(topGroup) Then text &= " AND k.TopGroup = ?" : values.Add(topGroup)
            If Not String.IsNullOrEmpty(group) Then text &= " AND k.[Group] = ?" : values.Add(group)
            Return Sql.Table(connectionString, text & " ORDER BY k.DuesTypeID, k.TopGroup, k.[Group], k.Title", values.ToArray())
        End Function

        ''' <summary>
        ''' The same kinds as GetDuesKindsAsDataTable, as objects.
        ''' </summary>
        Public Shared Function GetDuesKinds(Optional ByVal duesType As BaseDuesType = BaseDuesType.All, Optional ByVal withSystematic As Boolean = True, Optional ByVal withSystemTypes As Boolean = False, Optional ByVal connectionString As String = "", Optional ByVal topGroup As String = "", Optional ByVal group As String = "") As List(Of DuesKind)
            Dim kinds As New List(Of DuesKind)
            For Each row As DataRow In GetDuesKindsAsDataTable(duesType, withSystematic, withSystemTypes, connectionString, topGroup, group).Rows
                kinds.Add(New DuesKind With {.Id = CInt(row("ID")), .DuesTypeId = If(IsDBNull(row("DuesTypeID")), 0, CInt(row("DuesTypeID"))), .Title = row("Title").ToString(),
                          .TopGroup = row("TopGroup").ToString(), .Group = row("Group").ToString(), .IsSystematic = CBool(row("IsSystematic")), .HavePenalty = CBool(row("HavePenalty"))})
            Next
            Return kinds
        End Function

        Public Shared Function GetDuesKind(ByVal id As Integer, ByVal connectionString As String) As DuesKind
            Dim entity As DuesKindEntity = Stored.Fetched(New DuesKindEntity(id), connectionString)
            Return New DuesKind With {.Id = entity.Id, .DuesTypeId = entity.DuesTypeId.GetValueOrDefault(), .Title = entity.Title, .Group = entity.Group,
                .TopGroup = entity.TopGroup, .IsSystematic = entity.IsSystematic, .HavePenalty = entity.HavePenalty}
        End Function

        Public Shared Sub Insert(ByVal kind As DuesKind, ByVal userId As Integer, ByVal connectionString As String)
            Dim entity As New DuesKindEntity With {.InsertDate = PersianTools.GetPersianDate(Now), .InsertPersonId = userId}
            Save(entity, kind, connectionString)
        End Sub

        Public Shared Sub Update(ByVal kind As DuesKind, ByVal userId As Integer, ByVal connectionString As String)
            Dim entity As DuesKindEntity = Stored.Fetched(New DuesKindEntity(kind.Id), connectionString)
            entity.UpdateDate = PersianTools.GetPersianDate(Now)
            entity.UpdatePersonId = userId
            Save(entity, kind, connectionString)
        End Sub

        Public Shared Function IsUsedInDues(ByVal id As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM Dues WHERE DuesKindID = ?", id)) > 0
        End Function

        ''' <summary>
        ''' Deletes the kind with its links to penalty and encouragement profiles and virtual
        ''' accounts.
        ''' </summary>
        Public Shared Sub Delete(ByVal id As Integer, ByVal userId As Integer, ByVal connectionString As String)
            For Each table As String In {"PenaltyProfileForDuesTypeAndKindInGroups", "EncouragementProfileForDuesTypeAndKindInGroups", "VirtualAccountForDuesTypeAndKind"}
                Sql.Execute(connectionString, "DELETE FROM " & table & " WHERE DuesKindID = ?", id)
            Next
            Sql.Execute(connectionString, "DELETE FROM DuesKind WHERE Id = ?", id)
        End Sub

        ''' <summary>
        ''' Joins the kinds into the first one: whatever refers to another of them (dues, recurring
        ''' dues, the links of penalty and encouragement profiles and virtual accounts) then refers to
        ''' the first, and the others are deleted.
        ''' </summary>
        Public Shared Sub Merge(ByVal ids() As Integer, ByVal userId As Integer, ByVal connectionString As String)
            For Each id As Integer In ids.Skip(1)
                For Each table As String In {"Dues", "RecurringDues", "PenaltyProfileForDuesTypeAndKindInGroups", "EncouragementProfileForDuesTypeAndKindInGroups", "VirtualAccountForDuesTypeAndKind"}
                    Sql.Execute(connectionString, "UPDATE " & table & " SET DuesKindID = ? WHERE DuesKindID = ?", ids(0), id)
                Next
                Delete(id, userId, connectionString)
            Next
        End Sub

        Private Shared Sub Save(ByVal entity As DuesKindEntity, ByVal kind As DuesKind, ByVal connectionString As String)
            entity.Title = kind.Title
            entity.Group = kind.Group
            entity.TopGroup = kind.TopGroup
            entity.DuesTypeId = kind.DuesTypeId
            entity.IsSystematic = kind.IsSystematic
            entity.HavePenalty = kind.HavePenalty
            Using adapter As New DataAccessAdapter(connectionString)
                adapter.SaveEntity(entity)
            End Using
        End Sub

    End Class

End Namespace
