Partial Class rptHazineh
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents colUsage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbGroupBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciGroupByKind As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents colPaidDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatePay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbPeriod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciPeriod As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbPaidPeriod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PersianDatePickerPaidFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciPaidFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerPaidTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciPaidTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsBaseOnDuration As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents lciPaidPeriod As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MultiCostKindSelector1 As Zenrerix.MultiCostKindSelector
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ContractorSelector1 As Zenrerix.ContractorSelector
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
End Class
