' The names the costs forms (the costs workspace, a cost's add, payment and division, the
' projects and the recurring costs) use under their own holders and that none of them declares.

Partial Class optProjectsAdd
    Private Const SAVE As String = "ذخیره"
    Private Const SAVE_ERROR As String = "خطا در ذخیره"
    Private Const SAVE_ERROR_MESSAGE As String = "{0} انجام نشد: {1}"
End Class
