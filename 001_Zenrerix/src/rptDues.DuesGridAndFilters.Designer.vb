Partial Class rptDues
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewDues As DevExpress.XtraGrid.Views.Grid.GridView

    Friend WithEvents colDuesDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDueKindAsText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colPersonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEditDueFor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbPeriod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciFromDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciToDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colRemainigAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdditionalTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesKindId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitIdnew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDuesTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents PersonSelector1 As PersonSelector
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMessageParentIsSelected As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPayStatus As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbTopGroup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciTopGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbGroup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerPaidTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePickerPaidFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents cmbPaidPeriod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciPaidPeriod As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPaidFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPaidTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents tsCheckChequeDate As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciCheckChequeDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdgrpChequeDateType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciChequeDateType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbAggregateType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciAggregateType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colPaidDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MultiUnitSelector1 As MultiUnitSelector
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents lciUnitsGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbSortType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkGroupPerPerson As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciGroupPerPerson As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MultiDuesKindSelector1 As MultiDuesKindSelector
#End Region

End Class
