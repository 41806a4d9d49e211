Partial Class mngSetting
    Inherits DevExpress.XtraEditors.XtraForm

End Class
