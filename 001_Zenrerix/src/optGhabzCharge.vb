' Declares, as WithEvents fields of a DevExpress XtraForm, the controls of a grid-based form: a
' GridControl with a GridView and its columns, and an in-memory DataSet holding one DataTable and
' its DataColumns. It also declares buttons, combo boxes, text edits, toggle switches and check
' edits, the layout and docking controls that arrange them, and a folder browser dialog. Because
' the fields are WithEvents, a method of the class that names one in a Handles clause is hooked to
' that control's events. A few plain fields at the end hold state that lasts as long as the form
' instance.
Imports DevExpress.Utils.Menu
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Threading.Thread
Imports DevExpress.XtraEditors
Imports Persia
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class optGhabzCharge
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents btnSelectAll As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Assigning a new object to a WithEvents field detaches every Handles-bound handler from the
    ''' old object and attaches it to the new one, so replacing a control through its field keeps
    ''' event wiring intact.
    ''' </summary>
    Friend WithEvents btnDeselectAll As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A GridControl shows its data through a view, here a GridView; the GridColumn fields declared
    ''' below are column objects of a grid view, and each shows the data field whose name matches
    ''' its FieldName.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblUnitsCount4Print As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' DataSet1 holds DataTable1 in memory, and the DataColumn fields define that table's schema; a
    ''' DataColumn can belong to only one table at a time, so moving one to another table requires
    ''' removing it first.
    ''' </summary>
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents colPersonName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonNotPaidMonthly As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonNotPaidOther As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonAllDuesAmount As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Unlike the other buttons, btnPrint is a DropDownButton, which can carry a drop-down menu as
    ''' well as raise a normal click.
    ''' </summary>
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents btnCreateList As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' ComboBoxEdit and TextEdit hand back their values as objects or text, so any numeric use of
    ''' the month or year must convert and check the input, including empty or non-numeric entries.
    ''' </summary>
    Friend WithEvents cmbMonth As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents colPersonCredit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkPrintCostFullName As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSameCostsAsOne As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnSelectAllPersonsWithDebit As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' DockManager1 owns the dock panels and BarAndDockingController1 supplies shared look-and-feel
    ''' settings; controls shown in a dock panel are children of its ControlContainer, not of the
    ''' panel itself.
    ''' </summary>
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    ''' <summary>
    ''' A LayoutControlItem wraps one control, sizing it and showing its caption; hiding an item
    ''' hides its control and lets the rest of the layout reflow, while EmptySpaceItems only reserve
    ''' space.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents cmbDueFor As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents colPersonTenant As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A ToggleSwitch reports its state through IsOn and a CheckEdit through Checked, so code
    ''' reading these options has to use the matching property for each control type.
    ''' </summary>
    Friend WithEvents tsPrintExpenseList As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents tsWithEmptyUnits As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents tsDecreaseCashierFromDebit As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents tsPrintIncomeList As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents tsPrintComment As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents tsShowOwnerDuesForTenant As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents tsShowTenantDuesForOwner As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents tsPrintDuesList As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents chkPrintDuesSeparately As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrintOtherCharges As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    ''' <summary>
    ''' Visual Basic accepts Unicode letters in identifiers, so these column names are ordinary
    ''' legal names and are written exactly as declared wherever they are referenced.
    ''' </summary>
    Friend WithEvents colکدپستی As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colکنتوربرق As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colکنتورگاز As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colکنتورآب As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkPrintOldDuesAsSummary As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbGroupExpensesBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lciGroupExpensesBy As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents colتلفن As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkPrintExpensePeriod As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciPrintExpensePeriod As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkSeparatePersonsDues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciSeparatePersonsDues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents colLastChargeDueId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents chkDontPrintExpenseWhenIsZero As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkShowFormerlyPersonsDues As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lciShowFormerlyPersonsDues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtCustomTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkUseCustomTitle As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciCustomTitle As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsPrintUnitAssets As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciPrintUnitAssets As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkPrintCostComment As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrintDuesDeadlineDate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciPrintCostComment As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents colطبقه As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colموقعیت As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents bntSaveAsPDF As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' FolderBrowserDialog.ShowDialog returns a DialogResult, and SelectedPath should be relied on
    ''' only after the result is OK; a cancelled dialog can leave the previous or an empty path.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents colElectricityBillingID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGasBillingID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWaterBillingID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhoneBillingID As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Each lci-prefixed LayoutControlItem sits next to the editor it wraps, so showing or hiding
    ''' an option goes through its layout item rather than through the editor alone.
    ''' </summary>
    Friend WithEvents tsPrintDiscounts As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciPrintDiscounts As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Starts as False when the form is created and keeps its value across calls on the same
    ''' instance.
    ''' </summary>
    Private stateFlag As Boolean
    ''' <summary>
    ''' Two-dimensional String array that is Nothing until assigned; its bounds come from
    ''' GetUpperBound(0) and GetUpperBound(1), and after ReDim its elements stay Nothing until each
    ''' one is set.
    ''' </summary>
    Private valuesMatrix As String(,)
    ''' <summary>
    ''' Dim at class level declares a Private field, so these three tables can be reached only from
    ''' inside the class; each is Nothing until assigned and then keeps its contents between method
    ''' calls.
    ''' </summary>
    Dim firstTable As DataTable
    Dim secondTable As DataTable
    Dim thirdTable As DataTable
    ''' <summary>
    ''' Public fields are readable and writable by any code holding a reference to the form, so
    ''' their values can change outside the class; both are Nothing until something assigns them.
    ''' </summary>
    Public yearmon As String
    Public ym As String

End Class
