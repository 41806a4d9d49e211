Namespace My

    ''' <summary>
    ''' My.Language: the texts, registry names and formats of the recurring-costs insert form.
    ''' A size is stored as "width,height", or Maximize when the form was maximized.
    ''' </summary>
    Friend Module Language
        Public Const GridFilterMode As String = "optRecurringCostsInsert_ShowAutoFilterRow"
        Public Const DefaultFilterMode As String = "خیر"
        Public Const ActiveFilterMode As String = "بله"
        Public Const MaxRow As String = "در نسخه آزمایشی بیش از ۳۰ هزینه ثبت نمی‌شود."
        Public Const Warning As String = R.Warning
        Public Const NotEnteredValue As String = "هزینه‌ای برای ثبت نیست. ابتدا تاریخ را انتخاب کنید."
        Public Const NoValue As String = "مقدار خالی"
        Public Const AddedToDataBase As String = "هزینه‌ها ثبت شدند."
        Public Const InsertOK As String = "ثبت موفق"
        Public Const Message2 As String = StringList.ErrorOccuredOn
        Public Const Error1 As String = "ثبت هزینه‌های تکراری"
        Public Const Error2 As String = msg.Title_Error
        Public Const CurrentUserRegPath As String = "Zenrerix"
        Public Const Maximize As String = "Maximized"
        Public Const optRecurringCostsInsertFormSize As String = "optRecurringCostsInsert"
        Public Const optReccuringCostsFormSize As String = "mngRecurringCosts"
        Public Const SizeFormat As String = "{0},{1}"
        Public Const VirgoolSplitter As String = ","
    End Module

End Namespace
