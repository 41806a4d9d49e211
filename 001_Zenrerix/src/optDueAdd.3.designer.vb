Partial Class optDueAdd
    Inherits DevExpress.XtraEditors.XtraForm

End Class
