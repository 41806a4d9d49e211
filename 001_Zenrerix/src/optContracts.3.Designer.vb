Partial Class optContracts
    Inherits DevExpress.XtraEditors.XtraForm

End Class
