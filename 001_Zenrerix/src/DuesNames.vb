' The names the dues forms (the monthly charge, a due's add, edit, split, discount and details,
' the dues list, the dispensation, the recurring dues and the discounts list) use under their own
' holders and that none of them declares: their texts, setting keys and column names.

Partial Friend NotInheritable Class FlipPersianTexts
    Public Const ExceptionText As String = "بارگذاری انواع عوارض"
    Public Const ExceptionTitle As String = "خطا"
End Class

Partial Friend NotInheritable Class clsInfo
    ''' <summary>
    ''' The texts of a failed load: ERROR_Load takes what failed and the exception's message.
    ''' </summary>
    Friend NotInheritable Class MsgText
        Public Const ERROR_Load As String = "خطا در بارگذاری {0}" & vbCrLf & "{1}"
        Public Const TEXT_Data As String = "اطلاعات"
        Public Const TEXT_Release_Problem As String = "خطا"
    End Class
End Class

Partial Friend NotInheritable Class Config
    ''' <summary>
    ''' The user logged in, who adds a discount.
    ''' </summary>
    Public Shared ReadOnly Property GetConfigsEntity As Integer
        Get
            Return A.k.lho
        End Get
    End Property
End Class

Partial Class optDueAddDiscount
    Private Const ErrorMessageBase As String = Core.MyError_ExceptionMsg
    Private Const ErrorMessageBaseCaption As String = "خطا"
    Private Const MessageBoxCaption As String = "تخفیف"
End Class

Partial Class optDiscounts
    Private Const MessageErrorInUpdateputTemplate As String = "خطا در بارگذاری یا ذخیره تخفیف ها{0}{1}"
    Private Const MessageErrorSaveChangesTitle As String = "خطا"
    Private Const MessageTitleConfirmationWord As String = "پیغام"
    Private Const Settings_User_FormsSizeKey As String = "Software\Zenrerix"
    Private Const FormMaximizedWord As String = "Maximized"
    Private Const FormNormalSizeFormat As String = "{0}*{1}"
End Class

Friend NotInheritable Class Settings_User_Discounts
    Public Const ShowCanceledDiscounts As String = "ShowCanceledDiscounts"
End Class

''' <summary>
''' The columns of Discounts.GetDiscounts that the discounts list stores back.
''' </summary>
Friend NotInheritable Class Field_Discounts
    Public Const Id As String = "Id"
    Public Const Comment As String = "Comment"
    Public Const IsSystematic As String = "IsSystematic"
End Class

''' <summary>
''' The recurring dues grid's columns, texts and setting keys; the window's size is stored where
''' optRecurringDuesInsert reads it back (IsMaximized, or width x height).
''' </summary>
Friend NotInheritable Class Constants
    Public Const ID As String = "ID"
    Public Const Amount As String = "Amount"
    Public Const Comments As String = "Comments"
    Public Const FromDate As String = "FromDate"
    Public Const ToDate As String = "ToDate"
    Public Const DuesKindId As String = "DuesKindID"
    Public Const AdditionalTitle As String = "AdditionalTitle"
    Public Const PersonId As String = "PersonID"
    Public Const PersonUnitId As String = "PersonUnitID"
    Public Const DatabaseErrorMessage As String = Core.MyError_ExceptionMsg
    Public Const DatabaseSaveErrorMessage As String = "خطا در ذخیره وجوه مکرر"
    Public Const DatabaseErrorMessageTitle As String = "خطا"
    Public Const ValueMissingError As String = "این مقدار را وارد کنید"
    Public Const SelectPersonUnitMsg As String = "انتخاب ----"
    Public Const OwnerDescTemp As String = " - مالک: "
    Public Const SaveChangesMessage As String = "تغییرات ذخیره شود؟"
    Public Const SaveChanges As String = "ذخیره تغییرات"
    Public Const RecurringDuesWinState As String = "mngRecurringDues"
    Public Const MaximizedState As String = "IsMaximized"
    Public Const RecurringDuesWinSize As String = "{0}x{1}"
    Public Const WinShowAutoFilterRows As String = "ShowAutoFilterRow"
    Public Shared ReadOnly WinShowAutoFilterRowsDefVal As String = A.i.hh(14568)
    Public Shared ReadOnly ShowAutoFilterRows As String = A.i.hh(14471)
End Class

Friend NotInheritable Class DBFieldNames
    Public Const UnitName As String = "UnitName"
    Public Const Owner As String = "IsOwner"
End Class

Friend NotInheritable Class FieldNames
    Public Const PersonId As String = "PersonID"
End Class

Friend NotInheritable Class FieldNamesWithParam
    Public Const Id As String = "ID = "
End Class

Partial Class mngRecurringDues
    Private Const BaseRegistry As String = "Software\Zenrerix"
    Private Const BaseDfs As String = "سابق"

    ''' <summary>
    ''' The persons the grid's person column offers, read once.
    ''' </summary>
    Private Shared formPersonsWithUnits As DataTable
End Class

Partial Class optRecurringDuesInsert
    ''' <summary>
    ''' The persons the grid's person column offers, read once.
    ''' </summary>
    Private Shared InfrastructurePersonList As DataTable
End Class

Friend NotInheritable Class PublicMessageTemplates
    Public Const MSG004_UnClassified As String = Core.MyError_ExceptionMsg
    Public Const MSG004_UnClassified_Error01 As String = "خطا در ثبت وجوه مکرر"
    Public Const MSG004_UnClassified_Title As String = "خطا"
End Class
