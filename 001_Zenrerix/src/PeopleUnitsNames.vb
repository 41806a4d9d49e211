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
            If _persons Is Nothing Then _persons = Core.Access.Persons.GetPersons(A.l.lvq.ConnectionString)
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
    Private Const msgI As String = "پیام"
    Private ReadOnly msgR As String = My.Resources.cError
End Class

Partial Class mngPersonAssets
    Private Const Form_NewInfo As String = "پیام"
End Class
