Partial Class mngSMSSettings
    Inherits DevExpress.XtraEditors.XtraForm

End Class
