Namespace Core.Access

    ''' <summary>
    ''' A link of a profile or virtual account to a whole dues type (DuesTypeID) or to one dues
    ''' kind (DuesKindID), in a group where the table has one. Its shared members read and write
    ''' the link tables, which share this shape.
    ''' </summary>
    Public MustInherit Class DuesTypeAndKindLink
        Public Property Active As Boolean
        Public Property DuesTypeID As Integer
        Public Property DuesKindID As Integer
        Public Property DuesTypeTitle As String = ""
        Public Property DuesKindTitle As String = ""
        Public Property GroupName As String = ""

        ''' <summary>
        ''' The links of the owner (a profile or account, ownerColumn its key in the table), with
        ''' their titles; a kind link takes the title of the kind's type. groupId, duesTypeId and
        ''' duesKindId narrow the list when above 0; groupId is Nothing for a table without groups.
        ''' </summary>
        Friend Shared Function Read(Of T As {DuesTypeAndKindLink, New})(ByVal table As String, ByVal ownerColumn As String, ByVal ownerId As Integer, ByVal groupId As Integer?, ByVal duesTypeId As Integer, ByVal duesKindId As Integer, ByVal onlyActives As Boolean, ByVal connectionString As String) As List(Of T)
            Dim rows As DataTable = Sql.Table(connectionString,
                "SELECT l.Active, IFNULL(l.DuesTypeID, 0) AS DuesTypeID, IFNULL(l.DuesKindID, 0) AS DuesKindID, IFNULL(t.Title, '') AS DuesTypeTitle, IFNULL(k.Title, '') AS DuesKindTitle, " &
                If(groupId.HasValue, "IFNULL(g.Name, '')", "''") & " AS GroupName FROM " & table & " l " &
                "LEFT JOIN DuesKind k ON k.Id = l.DuesKindID LEFT JOIN DuesType t ON t.Id = IFNULL(NULLIF(l.DuesTypeID, 0), k.DuesTypeID) " &
                If(groupId.HasValue, "LEFT JOIN Groups g ON g.ID = l.GroupID ", "") &
                "WHERE l." & ownerColumn & " = ? AND (? = 0 OR l.DuesTypeID = ?) AND (? = 0 OR l.DuesKindID = ?) AND (? = 0 OR l.Active = 1)" &
                If(groupId.HasValue, " AND (? = 0 OR l.GroupID = ?)", "") & " ORDER BY l.Id",
                New Object() {ownerId, duesTypeId, duesTypeId, duesKindId, duesKindId, onlyActives}.Concat(InGroup(groupId, 2)).ToArray())
            Dim links As New List(Of T)
            For Each row As DataRow In rows.Rows
                links.Add(New T With {.Active = CBool(row("Active")), .DuesTypeID = CInt(row("DuesTypeID")), .DuesKindID = CInt(row("DuesKindID")),
                                      .DuesTypeTitle = CStr(row("DuesTypeTitle")), .DuesKindTitle = CStr(row("DuesKindTitle")), .GroupName = CStr(row("GroupName"))})
            Next
            Return links
        End Function

        ''' <summary>
        ''' Replaces the owner's links (in the group, for a table with groups) by the given ones.
        ''' </summary>
        Friend Shared Sub Write(ByVal table As String, ByVal ownerColumn As String, ByVal ownerId As Integer, ByVal groupId As Integer?, ByVal links As IEnumerable(Of DuesTypeAndKindLink), ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "DELETE FROM " & table & " WHERE " & ownerColumn & " = ?" & If(groupId.HasValue, " AND GroupID = ?", ""),
                        New Object() {ownerId}.Concat(InGroup(groupId, 1)).ToArray())
            For Each link As DuesTypeAndKindLink In links
                Sql.Execute(connectionString, "INSERT INTO " & table & " (" & ownerColumn & ", Active, DuesTypeID, DuesKindID, InsertPersonID" & If(groupId.HasValue, ", GroupID) VALUES (?, ?, ?, ?, ?, ?)", ") VALUES (?, ?, ?, ?, ?)"),
                            New Object() {ownerId, link.Active, link.DuesTypeID, link.DuesKindID, userId}.Concat(InGroup(groupId, 1)).ToArray())
            Next
        End Sub

        ''' <summary>
        ''' The active links of other owners in the group that cover the same dues as a link to the
        ''' type or the kind given: the same type or kind, the kind's type, or a kind of the type.
        ''' Each row holds the link's Id and its OwnerId.
        ''' </summary>
        Friend Shared Function Overlapping(ByVal table As String, ByVal ownerColumn As String, ByVal ownerId As Integer, ByVal groupId As Integer, ByVal duesTypeId As Integer, ByVal duesKindId As Integer, ByVal connectionString As String) As DataTable
            Dim typeOfLink As Integer = duesTypeId
            If duesKindId > 0 Then typeOfLink = CInt(If(Sql.Scalar(connectionString, "SELECT IFNULL(DuesTypeID, 0) FROM DuesKind WHERE Id = ?", duesKindId), 0))
            Return Sql.Table(connectionString,
                "SELECT l.Id, l." & ownerColumn & " AS OwnerId FROM " & table & " l WHERE l." & ownerColumn & " <> ? AND l.Active = 1 AND l.GroupID = ? " &
                "AND ((? > 0 AND l.DuesTypeID = ?) OR (l.DuesKindID > 0 AND (l.DuesKindID = ? OR l.DuesKindID IN (SELECT Id FROM DuesKind WHERE ? > 0 AND DuesTypeID = ?))))",
                ownerId, groupId, typeOfLink, typeOfLink, duesKindId, duesTypeId, duesTypeId)
        End Function

        ''' <summary>
        ''' The group as the values of its count ? marks, or none for a table without groups.
        ''' </summary>
        Private Shared Function InGroup(ByVal groupId As Integer?, ByVal count As Integer) As IEnumerable(Of Object)
            Return Enumerable.Repeat(CObj(If(groupId, 0)), If(groupId.HasValue, count, 0))
        End Function

    End Class

End Namespace
