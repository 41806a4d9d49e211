' Partial form class holding a few state flags and a public preselected index; its constructor
' only runs the designer-generated InitializeComponent.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks

Partial Public Class optDueAdd

    Private CounterChk As Boolean = True

    Dim AmountPaid As Boolean = False

    ''' <summary>
    ''' Evaluated once per instance, as a field initializer that runs before the constructor body.
    ''' </summary>
    Private isTestMode As Boolean = A.l.SettingValue(A.i.hh(20497), A.i.hh(14568)) = A.i.hh(14471)
    Public preSelectedPerson As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
