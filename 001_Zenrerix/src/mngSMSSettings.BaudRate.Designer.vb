Partial Class mngSMSSettings
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents cmbBaudRate As DevExpress.XtraEditors.ComboBoxEdit
End Class
