' Declares the designer-managed members of a DevExpress XtraForm: grid columns and repository
' editors for a grid, layout items that position buttons inside a layout control, and bar items
' and popup menus from the bars library. Every control field is declared WithEvents, so handlers
' elsewhere in the partial class can bind to them through Handles clauses, and assigning a new
' instance to a field moves those bindings to it. The two private fields at the end hold
' form-level state that the layout itself does not create.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class optHazineha
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As Global.System.ComponentModel.IContainer

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colIsSystematic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContractor As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that grid columns reference for in-cell editing, so
    ''' one instance can serve every cell of any column that points at it.
    ''' </summary>
    Friend WithEvents RepositoryItemSearchLookUpEditContractor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnDeletePayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' DropDownButton has two parts: clicking the main part raises Click, while the arrow part
    ''' opens whatever popup control is assigned to it.
    ''' </summary>
    Friend WithEvents btnPay As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' PopupMenu lists bar items such as the BarButtonItem fields declared here, and those items
    ''' raise ItemClick rather than Click.
    ''' </summary>
    Friend WithEvents PopupMenuMultiplePay As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnPayMultiple As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEditPayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDevideCost As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupMenuDevideCost As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnDevideCostByUsage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDevideCostByParameter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lciDevideCost As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdRecMoney As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdAccTransfer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnProjects As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colDuesType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxCostType As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colKind As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' BarEditItem hosts an editor defined by a repository item, here a toggle switch, and its
    ''' current value is read and written through EditValue.
    ''' </summary>
    Friend WithEvents BarToggleSwitchItemShowSystematics As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemToggleSwitch1 As DevExpress.XtraEditors.Repository.RepositoryItemToggleSwitch
    Friend WithEvents colDivided As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDivisionDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDividedBySystem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDivisionDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContractID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintCostAndPayments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnTahatorWithLoan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents colCostKindId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents colSubscription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBranch As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnRelatedDues As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciRelatedDues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRelatedAssets As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciRelatedAssets As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarEditItemPeriod As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colHasAttachments As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPayWithPrePayment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEdit As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDiscountAfterPayment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenuEdit As DevExpress.XtraBars.PopupMenu

    ''' <summary>
    ''' Form-level table that stays Nothing until assigned, so any code that reads it must run after
    ''' the code that fills it.
    ''' </summary>
    Private dtMain As DataTable
    ''' <summary>
    ''' Boolean field that starts as False until assigned.
    ''' </summary>
    Private blnState As Boolean
End Class
