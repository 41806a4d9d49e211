' The names the costs forms (the costs workspace, a cost's add, payment and division, the
' projects and the recurring costs) use under their own holders and that none of them declares.

Partial Class optProjectsAdd
    Private Const SAVE As String = "ذخیره"
    Private Const SAVE_ERROR As String = "خطا در ذخیره"
    Private Const SAVE_ERROR_MESSAGE As String = "{0} انجام نشد: {1}"
End Class

Friend Module CostsNames

    ''' <summary>
    ''' The persons a cost can be paid to (every person but the program's users), under the
    ''' names the contractor lookups read.
    ''' </summary>
    Public ReadOnly Property Contractors As DataTable
        Get
            Return Core.Access.Sql.Table(A.l.lvq.ConnectionString, "SELECT ID, Name, Name AS Text, Name AS PersonName, PersonCode AS Code FROM Persons WHERE IFNULL(UserName, '') = '' ORDER BY Name, ID")
        End Get
    End Property

End Module

Partial Friend NotInheritable Class KashGeneral
    Public Shared Function GetConractors() As DataTable
        Return Contractors
    End Function
End Class

''' <summary>
''' The recurring costs manager's column and the place it keeps its window's size, beside the
''' insert form's (My.Language).
''' </summary>
Friend NotInheritable Class KashConsts
    Public Const CL_Cost_CostKindId As String = "CostKindId"
    Public Const KashReg As String = My.Language.CurrentUserRegPath
    Public Const KashReg_ShowSearchBar As String = My.Language.DefaultFilterMode
    Public Const KashReg_ShowSearchBar_True As String = My.Language.ActiveFilterMode
    Public Const KashReg_DetailWindowState As String = My.Language.optReccuringCostsFormSize
    Public Const KashReg_DetailWindowState_MAX As String = My.Language.Maximize
    Public Const KashReg_DetailWindowState_NORMAL As String = My.Language.SizeFormat
End Class
