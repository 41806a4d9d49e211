Partial Class optAccountTransfer
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents cmbSrcAccount As DevExpress.XtraEditors.ImageComboBoxEdit
End Class
