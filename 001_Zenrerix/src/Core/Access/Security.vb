Namespace Core.Access

    ''' <summary>
    ''' Who may do what, by role and section (RoleSectionAccess), and the record of users logging
    ''' in and out in the log (section 1, the login page; action 1 in, 2 out).
    ''' </summary>
    Public Class Security

        ''' <summary>
        ''' Whether the role may use the section.
        ''' </summary>
        Public Shared Function GetAccess(ByVal roleId As Integer, ByVal sectionId As Integer, ByVal connectionString As String) As Boolean
            Return CInt(Sql.Scalar(connectionString, "SELECT COUNT(*) FROM RoleSectionAccess WHERE RoleID = ? AND SectionID = ? AND AllowView = 1", roleId, sectionId)) > 0
        End Function

        Public Shared Sub LogIn(ByVal userId As Integer, ByVal connectionString As String)
            Logs.Insert(1, 1, userId, userId, "", connectionString)
        End Sub

        Public Shared Sub LogOut(ByVal userId As Integer, ByVal connectionString As String)
            Logs.Insert(1, 2, userId, userId, "", connectionString)
        End Sub

    End Class

End Namespace
