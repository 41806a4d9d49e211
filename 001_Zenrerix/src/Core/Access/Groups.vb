Namespace Core.Access

    ''' <summary>
    ''' The groups (blocks) of the complex, in the Groups table. Group 1 is the complex itself.
    ''' </summary>
    Public Class Groups

        ''' <summary>
        ''' Every group but the excluded one (none for 0), in the order of their ids.
        ''' </summary>
        Public Shared Function GetGroups(ByVal connectionString As String, ByVal excludedGroupId As Integer) As List(Of Group)
            Return ToList(Of Group)(Sql.Table(connectionString, "SELECT ID, Name FROM Groups WHERE ID <> ? ORDER BY ID", excludedGroupId))
        End Function

        ''' <summary>
        ''' Every group, with Id and GroupName for the lists.
        ''' </summary>
        Public Shared Function List(ByVal connectionString As String) As DataTable
            Return Sql.Table(connectionString, "SELECT ID AS Id, Name AS GroupName, Name FROM Groups ORDER BY ID")
        End Function

        Public Shared Function GetGroup(ByVal groupId As Integer, ByVal connectionString As String) As Group
            Return ToList(Of Group)(Sql.Table(connectionString, "SELECT ID, Name FROM Groups WHERE ID = ?", groupId)).FirstOrDefault()
        End Function

        ''' <summary>
        ''' The group's name, or "" when no group has the id.
        ''' </summary>
        Public Shared Function GetGroupName(ByVal groupId As Integer, ByVal connectionString As String) As String
            Dim group As Group = GetGroup(groupId, connectionString)
            Return If(group Is Nothing, "", group.Name)
        End Function

        Public Shared Sub Update(ByVal group As Group, ByVal userId As Integer, ByVal connectionString As String)
            Sql.Execute(connectionString, "UPDATE Groups SET Name = ?, UpdatePersonID = ?, UpdateDate = ? WHERE ID = ?", group.Name, userId, PersianTools.GetPersianDate(Date.Now), group.Id)
        End Sub

    End Class

End Namespace
