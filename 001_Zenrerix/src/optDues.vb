' Declares the fields of the optDues form that the Windows Forms designer works with: editors,
' buttons, grid columns, layout items, a flyout panel and an auto-hide docking container. It also
' declares two public integers that other code can set on an instance of the form. The form
' inherits XtraForm, so it takes DevExpress skinning and look-and-feel support.
Imports System.ComponentModel
Imports System.Transactions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports Zenrerix.BaseApp
Imports Zenrerix.Core
Imports Zenrerix.DALAccess
Imports Zenrerix.Reports
Imports Persia
Imports SD.LLBLGen.Pro.ORMSupportClasses

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class optDues
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these fields visible to the whole assembly. WithEvents lets methods subscribe
    ''' to their events through Handles clauses. Reassigning one of these fields moves those
    ''' handlers to the new object.
    ''' </summary>
    Friend WithEvents cmbPayStatus As DevExpress.XtraEditors.ImageComboBoxEdit
    ''' <summary>
    ''' In a DevExpress LayoutControl, each LayoutControlItem hosts one control and places it in the
    ''' layout. Changing a control's position or caption usually means editing its matching item.
    ''' </summary>
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDiscount As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciDiscount As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colPaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsSystematic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanelNoDueSelected As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' An AutoHideContainer holds dock panels that are collapsed against an edge of the form and
    ''' slide out on demand.
    ''' </summary>
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents colNoPenalty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentDeadline As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' EmptySpaceItem entries only fill gaps in the layout and host no control.
    ''' </summary>
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lciEdit As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDelete As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciGroupBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkOnlyMonthlyCharges As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciOnlyMonthlyCharges As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbYears As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciYear As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbMonth As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciMonthName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colUnitGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MultiDuesKindSelector1 As MultiDuesKindSelector
    Friend WithEvents lciMultiDuesKindSelector As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnResetPenaltyHistory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Both fields are 0 until a caller assigns them, since VB initialises Integer fields to zero.
    ''' </summary>
    Public preSelectedPerson As Integer
    Public preSelectedUnit As Integer
End Class
