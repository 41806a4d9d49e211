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

Partial Class optCostRelatedAssets
    Private Const ProgramName As String = "زنریکس"
    Private Const invalidConnection As String = "خواندن دارایی‌های هزینه"
    Private Const registrySubKey As String = My.Language.CurrentUserRegPath
    Private Const WSMaximized As String = My.Language.Maximize
    Private Const wsbase As String = "("
    Private Const wsbase_end As String = ")"

    Private NotInheritable Class messages
        Public Const msg_DBGeneralError As String = "خطا در {0}" & vbCrLf & "{1}"
    End Class
End Class

Partial Class optCostRelatedDues
    Private Const ProjectName As String = My.Language.CurrentUserRegPath
    Private Const CaptionText As String = "خطا"
End Class

''' <summary>
''' The projects form's texts, setting key and the place it keeps its window's size.
''' </summary>
Friend NotInheritable Class StringsEng
    Public Const MSG_ERROR_HEADER_WORDING As String = "خطا"
    Public Const MSG_ERROR_BODY As String = "{0}" & vbCrLf & "{1}"
    Public Const MSG_SAVE_CHANGES_QUERY As String = "تغییرات ذخیره شوند؟"
    Public Const MSG_SAVED_SUCCESSFULLY As String = "تغییرات ذخیره شدند."
    Public Const MSG_SUCCESS As String = "ذخیره"
    Public Const PROJECT_LIST_PRINTING_HEADER As String = "فهرست پروژه‌ها"
    Public Const PROJECT_EXPENSES_PRINTING_HEADER As String = "هزینه‌های پروژه {0} (تصویب {1})"
    Public Const PROJECT_VALIDATION_NAME As String = "نام پروژه الزامی است"
    Public Const PROJECT_VALIDATION_CONFIRMED_DATE As String = "تاریخ تصویب الزامی است"
    Public Const PROJECT_VALIDATION_BUDGET As String = "بودجه الزامی است"
    Public Const PROJECT_DELETION_RESTRICTION As String = "پروژه‌ای که هزینه دارد حذف نمی‌شود."
    Public Const PROJECT_SHOW_FIND_PANEL_KEY As String = "optProjects_ShowAutoFilterRow"
    Public Const FORM_SHOW_FIND_PANEL_VALUE As String = My.Language.ActiveFilterMode
    Public Const MAIN_SETTINGS_KEY As String = My.Language.CurrentUserRegPath
    Public Const FORM_MAXIMIZED_STATUS_VALUE As String = My.Language.Maximize
    Public Const FORMAT_WIDTH_HEIGHT_CYCLE As String = My.Language.SizeFormat
End Class
