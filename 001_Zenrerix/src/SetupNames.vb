Imports System.Data.OleDb
Imports System.Runtime.CompilerServices

' The names the settings and setup forms use under holders of their own and that none of them
' declares: their messages, the names of the settings they keep, and their own names for the
' shared plumbing (the connection A.l.lvq, the user logged in A.k.lho).

''' <summary>
''' The title of a cost type (Core's GetTitle), for the forms of the root namespace.
''' </summary>
Friend Module CostTypeTitles
    <Extension()>
    Friend Function GetTitle(ByVal costType As Core.CostTypes) As String
        Return Core.CoreModule.GetTitle(costType)
    End Function
End Module

''' <summary>
''' The title of a report made from a form: its caption without the spaces around it.
''' </summary>
Partial Friend NotInheritable Class CommonFunctions
    Public Shared Function FixReportTitleName(ByVal title As String) As String
        Return title.Trim()
    End Function
End Class

Namespace PublicBLLCustomizations
    Partial Friend NotInheritable Class GeneralConstants
        Public Shared ReadOnly SaveErrorMessage As String = My.Resources.ErrorMessageFormat
    End Class
End Namespace

Partial Class mngAllSettings
    Private NotInheritable Class ObjectNames
        Public Shared ReadOnly TranslatedMessage02 As String = My.Resources.ErrorMessageFormat
        Public Shared ReadOnly ErrSaveChangesMessage As String = My.Resources.MSG_saving
        Public Shared ReadOnly OperationFailure As String = My.Resources.msgOperationFailed
        Public Shared ReadOnly AskSaveChanges As String = My.Resources.MSG_saving_changes
    End Class

    Private ReadOnly RegisterySoftware As String = G("res.registry.key.settings")
End Class

''' <summary>
''' The stand-in for the hidden tables holds no texts or values: a key gives its token, and a key
''' read with a default gives the default.
''' </summary>
Partial Class mngDuesKinds
    Partial Private NotInheritable Class Settings
        Public Shared Function MsgText(ByVal key As String, Optional ByVal defaultValue As Object = Nothing) As Object
            If defaultValue IsNot Nothing Then Return defaultValue
            Return A.StrReg.GetReg(key)
        End Function
    End Class
End Class

Partial Class mngEncouragementProfileEdit
    Private ReadOnly MsgGeneralError As String = My.Resources.ErrorMessageFormat
    Private ReadOnly ERORR_TITLE As String = My.Resources.MSG_saving
    Private ReadOnly ERORR_CONECTION_TITLE As String = My.Resources.ErrorTitle
End Class

Partial Class mngUnitsInvolvedWithExpenseType
    Private NotInheritable Class DataConnections
        Public Shared ReadOnly FinancialDB As OleDbConnection = A.l.lvq
    End Class

    Private NotInheritable Class ZenrerixMessages
        Public Shared ReadOnly ExceptionHeader As String = My.Resources.ErrorMessageFormat
        Public Const ExceptionFooterError As String = ""
        Public Shared ReadOnly Exception As String = My.Resources.operationNotSuccessful
        Public Shared ReadOnly Error_Caption As String = My.Resources.ErrorTitle
    End Class
End Class

Partial Class mngVirtualAccountCostKinds
    Private NotInheritable Class LanguageItems
        Public Shared ReadOnly NewOrUpdateFailedPhrase As String = My.Resources.operationNotSuccessful
        Public Shared ReadOnly ErrorTitlePhrase As String = My.Resources.ErrorTitle
    End Class
End Class

Partial Class mngVirtualAccountEdit
    Private NotInheritable Class Strings
        Public Shared ReadOnly ErrorMessageTemplate As String = My.Resources.ErrorMessageFormat
        Public Shared ReadOnly ErrorTitel As String = My.Resources.ErrorTitle
        Public Const newVirtualAccountTitel As String = "حساب مجازی جدید"
        Public Const CreateNewVirtualAccountButtonText As String = "ایجاد حساب مجازی"
    End Class
End Class

Partial Class mngVirtualAccounts
    Private ReadOnly lcnMsgBoxDescriptionError As String = My.Resources.ErrorMessageFormat
    Private ReadOnly lcnMsgBoxDescriptionGeneral As String = My.Resources.operationNotSuccessful
    Private ReadOnly lcnMsgBoxTitleError As String = My.Resources.ErrorTitle
    Private Const lcnStr_Inactive As String = "غیرفعال"
End Class
