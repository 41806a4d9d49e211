Imports Zenrerix.Core

' The names the people and units forms (mngPeople, mngUnit, mngUnitInfo, optUnitChangeAddEvent,
' mngPersonAssets and the person selectors) use and that none of them declares: the program's
' string table under the names i and R.i, message texts, the person lists the selectors share and
' the columns of the unit file's tables.

Partial Friend NotInheritable Class R
    ''' <summary>
    ''' The program's string table with the unit file's texts and keys: each member gives the
    ''' token of its own name.
    ''' </summary>
    Friend NotInheritable Class i
        Public Shared ReadOnly key_frm_GeoDivision_Registry As String = A.StrReg.GetReg(NameOf(key_frm_GeoDivision_Registry)), str_ZenrerixCaption As String = A.StrReg.GetReg(NameOf(str_ZenrerixCaption))
        Public Shared ReadOnly str_4_Ask_Save_On_Close As String = A.StrReg.GetReg(NameOf(str_4_Ask_Save_On_Close)), str_4_Changes_Not_Saved As String = A.StrReg.GetReg(NameOf(str_4_Changes_Not_Saved))
        Public Shared ReadOnly str_4_CanNotDeleteOwner_HaveAsset As String = A.StrReg.GetReg(NameOf(str_4_CanNotDeleteOwner_HaveAsset)), str_4_CanNotDeleteThisOwner_HaveAsset As String = A.StrReg.GetReg(NameOf(str_4_CanNotDeleteThisOwner_HaveAsset))
        Public Shared ReadOnly str_4_CanNotDeleteOwner_HaveSubTenant As String = A.StrReg.GetReg(NameOf(str_4_CanNotDeleteOwner_HaveSubTenant)), str_4_CanNotDeleteTenant_HaveSubTenant As String = A.StrReg.GetReg(NameOf(str_4_CanNotDeleteTenant_HaveSubTenant))
        Public Shared ReadOnly str_4_CanNotDeleteThisPersonUnit_HaveSubTenants As String = A.StrReg.GetReg(NameOf(str_4_CanNotDeleteThisPersonUnit_HaveSubTenants))
        Public Shared ReadOnly str_4_CanNotDeletePersonUnit_OwnerHaveSubOwners As String = A.StrReg.GetReg(NameOf(str_4_CanNotDeletePersonUnit_OwnerHaveSubOwners)), str_4_CanNotDeleteThisPersonUnit_OwnerHaveSubOwners As String = A.StrReg.GetReg(NameOf(str_4_CanNotDeleteThisPersonUnit_OwnerHaveSubOwners))
        Public Shared ReadOnly str_4_Cannot_Delete_ActiveOwner As String = A.StrReg.GetReg(NameOf(str_4_Cannot_Delete_ActiveOwner)), str_4_Cannot_Delete_ActiveTenant As String = A.StrReg.GetReg(NameOf(str_4_Cannot_Delete_ActiveTenant))
        Public Shared ReadOnly str_4_Delete_Successful As String = A.StrReg.GetReg(NameOf(str_4_Delete_Successful)), str_4_Operation_Successful As String = A.StrReg.GetReg(NameOf(str_4_Operation_Successful))
        Public Shared ReadOnly str_4_Enter_One_Active_Owner_For_Unit As String = A.StrReg.GetReg(NameOf(str_4_Enter_One_Active_Owner_For_Unit)), str_4_Enter_OnlyOneOwner_Tenant_Active_InUnit As String = A.StrReg.GetReg(NameOf(str_4_Enter_OnlyOneOwner_Tenant_Active_InUnit))
        Public Shared ReadOnly str_4_Error_In_Save_Changes As String = A.StrReg.GetReg(NameOf(str_4_Error_In_Save_Changes)), str_4_Error_On_Save As String = A.StrReg.GetReg(NameOf(str_4_Error_On_Save)), str_4_GeoUnitGouper As String = A.StrReg.GetReg(NameOf(str_4_GeoUnitGouper))
        Public Shared ReadOnly str_4_MainFrmWindowState As String = A.StrReg.GetReg(NameOf(str_4_MainFrmWindowState)), str_4_WindowStateDescribeWidthHeight As String = A.StrReg.GetReg(NameOf(str_4_WindowStateDescribeWidthHeight)), str_4_WindowStateIsMaxsized As String = A.StrReg.GetReg(NameOf(str_4_WindowStateIsMaxsized))
        Public Shared ReadOnly str_4_Original_Delete_Owner As String = A.StrReg.GetReg(NameOf(str_4_Original_Delete_Owner)), str_4_Original_Delete_Tenant As String = A.StrReg.GetReg(NameOf(str_4_Original_Delete_Tenant))
    End Class
End Class

''' <summary>
''' The people list the contractor selectors show, loaded on first use; the people forms reload
''' it when they read or add people.
''' </summary>
Friend NotInheritable Class AppEntity
    Private Shared _persons As DataTable

    Public Shared Property Persons As DataTable
        Get
            If _persons Is Nothing Then _persons = Core.Access.Persons.GetPersons(A.l.Connection.ConnectionString)
            Return _persons
        End Get
        Set(ByVal value As DataTable)
            _persons = value
        End Set
    End Property
End Class

''' <summary>
''' The people with their units that the multi-person selectors share, loaded by the first of them.
''' </summary>
Friend NotInheritable Class ApplicationStartUp
    Public Shared GlobalPersonsWithUnits As DataTable
End Class

Partial Class mngPeople
    Private Const msgerror As String = "خطا:{0}{1}"
    Private Const msgInfoTitle As String = Language.MessageBoxes.InfoTitle
    Private ReadOnly msgErrorTitle As String = My.Resources.cError
End Class

Partial Class mngPersonAssets
    Private Const Form_NewInfo As String = Language.MessageBoxes.InfoTitle
End Class

Partial Class mngUnit
    ''' <summary>
    ''' The string table under its short name: each member gives the token of its own name.
    ''' </summary>
    Private NotInheritable Class i
        Public Shared ReadOnly [Error] As String = A.StrReg.GetReg(NameOf([Error])), ErrorColumnCanNotEmpty As String = A.StrReg.GetReg(NameOf(ErrorColumnCanNotEmpty)), ErrorInDatabase As String = A.StrReg.GetReg(NameOf(ErrorInDatabase))
        Public Shared ReadOnly GetAutoFilter As String = A.StrReg.GetReg(NameOf(GetAutoFilter)), MaximizeRegval As String = A.StrReg.GetReg(NameOf(MaximizeRegval)), mngUnitInfoSizeRegName As String = A.StrReg.GetReg(NameOf(mngUnitInfoSizeRegName))
        Public Shared ReadOnly mngUnitSizeRegName As String = A.StrReg.GetReg(NameOf(mngUnitSizeRegName)), OwnerOfUnit As String = A.StrReg.GetReg(NameOf(OwnerOfUnit)), OwnerOfUnit_NotDefined As String = A.StrReg.GetReg(NameOf(OwnerOfUnit_NotDefined))
        Public Shared ReadOnly Reason As String = A.StrReg.GetReg(NameOf(Reason)), Registery As String = A.StrReg.GetReg(NameOf(Registery)), SoftwareRegKey As String = A.StrReg.GetReg(NameOf(SoftwareRegKey)), SVSeperator As String = A.StrReg.GetReg(NameOf(SVSeperator))
        Public Shared ReadOnly TORofUnit As String = A.StrReg.GetReg(NameOf(TORofUnit)), TORofUnit_NotDefined As String = A.StrReg.GetReg(NameOf(TORofUnit_NotDefined)), [True] As String = A.StrReg.GetReg(NameOf([True]))
    End Class

    Private Sub ShowMessageOfDemoVersion()
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
End Class

Partial Class optUnitChangeAddEvent
    Private NotInheritable Class Messages
        Public Const GeneralError As String = MyError_ExceptionMsg
        Public Const Row As String = "خطا در نمایش ردیف"
        Public Shared ReadOnly GeneralErrorTitle As String = My.Resources.cError
    End Class
End Class

''' <summary>
''' The unit file's texts and the columns of its tables (PersonUnit.GetPersonUnits, PersonAssets.List
''' and UnitAssets.List) under the names its grids edit.
''' </summary>
Partial Class mngUnitInfo
    Private Const strInvalidEntry As String = "مقدار وارد شده معتبر نیست"
    Private Const strGlobalErrorInvalidEntry As String = strInvalidEntry
    Private Const strGlobalErrorAmountInvalidEntry As String = "مقدار را وارد نمایید"
    Private Const strGlobalErrorNumberInvalidEntry As String = "شماره را وارد نمایید"
    Private Const strGlobalErrorInErrorHandling As String = MyError_ExceptionMsg
    Private Const strResidenceRecordDidntSaved As String = "وضعیت سکونت ثبت نشد"
    Private ReadOnly strGlobalServerErrorTitle As String = My.Resources.cError

    Private NotInheritable Class PersonUnitColumns
        Public Const PersonUnitId As String = "ID", UnitIdnew As String = "UnitID", EndDate As String = "EndDate", PersonUnit_OwnerId As String = "OwnerName"
    End Class

    Private NotInheritable Class PersonUnitTenantColumns
        Public Const PersonId As String = "UnitWithPerson"
    End Class

    Private NotInheritable Class PersonUnitAssets
        Public Const PersonAssetID As String = "Id", AssetTypeID As String = "AssetTypeId", Number As String = "AssetNumber", Comment As String = "Comment", PersonUnitID As String = "PersonUnitID"
    End Class

    Private NotInheritable Class UnitAssetColumns
        Public Const UnitAssetID As String = "ID", AssetTypeID As String = "AssetTypeID", Number As String = "AssetNumber", Comment As String = "Comment", Amount As String = "PrimaryAmount", UnitID As String = "UnitID"
    End Class
End Class
