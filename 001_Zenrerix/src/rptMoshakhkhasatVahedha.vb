Imports Zenrerix.BaseDBManager
Imports DevExpress.XtraCharts
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports Zenrerix.Reports.Utilities
Imports DevExpress.XtraPrinting
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess
Imports Zenrerix.DALAccessDBSpecific

Partial Public Class rptMoshakhkhasatVahedha
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This part of the partial class only declares the form's controls, views and columns. All
    ''' Partial parts merge into one class, so no other part may name a base class other than
    ''' DevExpress.XtraEditors.XtraForm.
    ''' </summary>
    Friend WithEvents btnLoadData As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Because the field is declared WithEvents, any Handles clause in another part of this partial
    ''' class stays bound to whatever instance the field holds, and assigning a new instance moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents cmbWhatUnits As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A ComboBoxEdit keeps its choices in Properties.Items, and code reads the pick through
    ''' EditValue or SelectedIndex, where SelectedIndex is -1 while nothing is chosen.
    ''' </summary>
    Friend WithEvents cmbViewType As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' The LayoutControl positions the controls it hosts, so a control's place and size come from
    ''' its LayoutControlItem and not from the control's own Location or Size.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    ''' <summary>
    ''' A LayoutControlGroup arranges the items placed in it, and resizing the group redistributes
    ''' space among those items.
    ''' </summary>
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' A GridControl shows its DataSource through one MainView at a time, so changing MainView
    ''' changes which view's columns appear while the data stays the same.
    ''' </summary>
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' A repository item is an editor template that cells take on when a column's ColumnEdit points
    ''' at it, so changing one of its properties changes every such cell at once.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    ''' <summary>
    ''' This repository item draws a cell's value as a check box, and editing the cell writes a
    ''' Boolean back to the bound field.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' Each LayoutControlItem wraps exactly one control in its Control property, together with that
    ''' control's caption text.
    ''' </summary>
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' An EmptySpaceItem fills layout space that no control uses, which lets the other items keep
    ''' their size when the form grows.
    ''' </summary>
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' Swapping the control that a layout item wraps changes what appears at that spot without
    ''' moving any other item.
    ''' </summary>
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' LayoutView1 is a card view, while GridViewResidents, GridViewOwners, GridViewTenants and
    ''' GridViewOwnerTenantSimple are row grids. The LayoutViewColumn fields below belong to the
    ''' card view, and the GridColumn fields to the grids.
    ''' </summary>
    Friend WithEvents LayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    ''' <summary>
    ''' A LayoutViewColumn takes its value from the data-source column whose name equals its
    ''' FieldName, and a FieldName that matches no source column shows empty cards instead of
    ''' raising an error.
    ''' </summary>
    Friend WithEvents LayoutViewColumn1 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn2 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn3 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn4 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    ''' <summary>
    ''' The order of these declarations has no effect on the screen, because each column's position
    ''' on a card is set by the card's layout and not by the order of the fields.
    ''' </summary>
    Friend WithEvents LayoutViewColumn5 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn6 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn7 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn8 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn9 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn10 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn11 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn12 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn13 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn14 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn15 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn16 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn17 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn18 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn19 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn20 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn21 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn22 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn23 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn24 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn25 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn26 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn27 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn28 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn29 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn30 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn31 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn32 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn33 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn34 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn35 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn36 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn37 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn38 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn39 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn40 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn41 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn42 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn43 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn59 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn60 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn61 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn63 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn64 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    ''' <summary>
    ''' A GridView owns its Columns collection, so a GridColumn belongs to exactly one view and
    ''' cannot be added to a second one as well.
    ''' </summary>
    Friend WithEvents GridViewResidents As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' The display order of a GridColumn comes from its VisibleIndex, and a VisibleIndex of -1
    ''' hides the column while leaving it in the view's Columns collection.
    ''' </summary>
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A column bound by FieldName reads its value from the current row of the grid's data source,
    ''' so renaming a source column without updating the FieldName leaves this column empty.
    ''' </summary>
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A hidden GridColumn can still be sorted, filtered or read in code through its FieldName,
    ''' even though it does not appear on screen.
    ''' </summary>
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' This is a public field, not a property, so assigning it runs no code. Whatever reads it sees
    ''' the new value only at its next read.
    ''' </summary>
    Public preSelectedType As Zenrerix.Core.UnitStatus

End Class
