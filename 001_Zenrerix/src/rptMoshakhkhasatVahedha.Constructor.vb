' Constructs the form with preSelectedType defaulting to UnitStatus.All, set before designer
' initialization.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Partial Public Class rptMoshakhkhasatVahedha
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        preSelectedType = UnitStatus.All
        InitializeComponent()
    End Sub

End Class
