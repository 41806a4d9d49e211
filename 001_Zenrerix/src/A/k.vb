Namespace Global.A

    ''' <summary>
    ''' The program's folder and the user logged in.
    ''' </summary>
    Public Class k

        Public Shared ReadOnly ProgramFolder As String = ApplicationPath

        ''' <summary>
        ''' The id of the person logged in (0 before the login), whom writes are recorded under.
        ''' </summary>
        Public Shared UserId As Integer

        ''' <summary>
        ''' The role of the person logged in, which Security.GetAccess checks.
        ''' </summary>
        Public Shared UserRole As Integer

    End Class

End Namespace
