Partial Class rptTarazMali
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LayoutControlItem52 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsWithAccountsInfo As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciWithAccountsInfo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsWithDisabledAccounts As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciWithDisabledAccounts As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgWithDisabledAccounts As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtSummaryRemained As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtAllOutAmount As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem46 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtAllInAmount As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lciAllInAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtObligationsRemained As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lciObligationsRemained As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtSummaryRec As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgBefore As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents txtUnknownPayments As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRecCheques As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lciRecCheques As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtIssuedCheques As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lciIssuedCheques As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsPrintTypeInTitles As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
End Class
