' The names the contracts, assets, SMS and help forms use under their own holders and that none of
' them declares: their texts, setting keys and registry names.

Partial Class mngContractTypes
    Private Const ConfigureKeyName As String = "Zenrerix"

    Private NotInheritable Class ConfigBoundry
        Public Const User As String = "mngContractTypes_ShowAutoFilterRow"
    End Class

    Private NotInheritable Class ConfigCategory
        Public Const AutoFilterRow As String = "False"
    End Class

    ''' <summary>
    ''' The form's messages by name.
    ''' </summary>
    Private NotInheritable Class Language
        Public Shared Function GetSentence(ByVal key As String) As String
            Select Case key
                Case "IsUsed" : Return "قراردادی از این نوع ثبت شده است و این نوع حذف نمی شود."
                Case Else : Return "{0}:" & vbCrLf & "{1}"
            End Select
        End Function

        Public Shared Function GetWord(ByVal key As String) As String
            Select Case key
                Case "DeleteNotAllowed" : Return "حذف مجاز نیست"
                Case Else : Return "خطا"
            End Select
        End Function
    End Class
End Class

Partial Class optContractServices
    Private Const msgError As String = "{0}:" & vbCrLf & "{1}"
End Class
