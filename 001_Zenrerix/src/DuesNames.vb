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
