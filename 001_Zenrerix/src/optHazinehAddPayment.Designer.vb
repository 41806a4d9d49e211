<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optHazinehAddPayment
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents CalcEditCostValue As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents PersianDatePickerCostDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePickerCostStartPeriod As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePickerCostEndPeriod As PersianDatePicker.PersianDatePicker
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents rdrgrpPayKind As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SearchLookUpEditCheques As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTenant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciAccount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciCheques As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgPayDetail As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtRefNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciRefNo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcgExpense As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents MemoExEditPaymentComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditPaidAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lciPaidAmount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoExEditExpenseComment As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnInsert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CalcEditRemain As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerPayDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents tsCheckMojodi As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents lblMojodiAfter As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdrgrpMoneySource As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents slueRecMoneys As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colChequeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colResidNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMoney As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPayKind As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciRecMoneys As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents slueAccTransfers As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSourceAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lciAccTransfers As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CostKindSelector1 As Zenrerix.CostKindSelector
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemImageComboBoxSrcAccount As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents CalcEditKarmozd As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lciKarmozd As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkUseTahator As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciRecMoneyTip As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ContractorSelector1 As ContractorSelector
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem

    Public expid As Int32 = -1
    Dim manipulation As Boolean = False
    Private Otherfilter As Boolean = True
End Class
