Imports Zenrerix.Reports
Imports Zenrerix.Core
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.DALAccess
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class optHazinehAdd
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the controls of a DevExpress form and three private state fields for it. Each
    ''' control is held in a Friend WithEvents field, so code in the same assembly can reach it, and
    ''' methods of the class can attach to its events with Handles clauses. Assigning a new control
    ''' to such a field moves those handlers to the new instance. Layout-control items and groups
    ''' place the editors, grids and tree list on the form.
    ''' </summary>
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSourceAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Changing a LayoutControlItem's Visibility hides or shows the control it wraps, and the
    ''' layout closes or reopens the gap it leaves.
    ''' </summary>
    Friend WithEvents lciAccTransfers As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A SearchLookUpEdit picks one row from a searchable drop-down grid. Its EditValue holds the
    ''' chosen row's value-member value, not the row object.
    ''' </summary>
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
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkUseTahator As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciRecMoneyTip As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents CostKindSelector1 As Zenrerix.CostKindSelector
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A repository item is an editor definition that grid cells use for in-place editing. An image
    ''' combo box shows each stored value with a description and an optional image instead of the
    ''' raw value.
    ''' </summary>
    Friend WithEvents RepositoryItemImageComboBoxSrcAccount As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents PersianDatePickerPayDate As PersianDatePicker.PersianDatePicker
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' CalcEdit keeps its number as a Decimal in Value. Copying it into a Double converts it, so
    ''' exact decimal amounts may not survive.
    ''' </summary>
    Friend WithEvents CalcEditSubscription As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtBranch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CalcEditKarmozd As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lciKarmozd As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' TreeList shows rows as parent and child nodes, and its columns are TreeListColumn objects
    ''' such as the five declared below.
    ''' </summary>
    Friend WithEvents trlsNewAssets As DevExpress.XtraTreeList.TreeList
    Friend WithEvents colassetstypeid As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents assetstype As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents assetstypecount As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents Serial As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents Number As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents lcgAssets As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' An EmptySpaceItem only takes up room in the layout, so neighbouring items do not stretch
    ''' into that space.
    ''' </summary>
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' ToggleSwitch exposes its on or off state as the Boolean IsOn and raises Toggled when that
    ''' state changes.
    ''' </summary>
    Friend WithEvents tsRemindingDevide As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ContractorSelector1 As Zenrerix.ContractorSelector
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Dim at class level makes these fields Private. Both start as False until something assigns
    ''' them.
    ''' </summary>
    Dim IsOptionForm As Boolean
    Dim isAsset As Boolean

    ''' <summary>
    ''' This starts at 0 until it is assigned. Because it is a Double, sums of currency amounts
    ''' stored here may carry binary rounding error.
    ''' </summary>
    Dim SelectedGroupCostAmount As Double

End Class
