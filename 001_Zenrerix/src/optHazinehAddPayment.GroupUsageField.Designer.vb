Partial Public Class optHazinehAddPayment
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents txtGroupUsage As DevExpress.XtraEditors.TextEdit
End Class
