Imports Persia
Imports DAL
Imports Library
Imports System.Web.HttpUtility
Imports rpt
Imports DevExpress.Data
Imports Kiosk = DAL.Kiosk
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Tile

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds the non-visual components the designer creates, so they can be disposed together with
    ''' the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes this field and the controls below it reachable from any code in the same
    ''' assembly, not only from coreMain. WithEvents lets a method take the control's events through
    ''' a Handles clause. The field holds Nothing until an instance is assigned, and assigning a new
    ''' instance moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents RibbonPageOnlineAccess As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' A RibbonPageGroup shows only the bar items linked into it. Declaring a BarButtonItem field
    ''' does not, by itself, put the button on the ribbon.
    ''' </summary>
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A BarButtonItem raises ItemClick when it is clicked. A handler is tied to it by naming this
    ''' field in a Handles clause, so renaming the field means changing that clause too.
    ''' </summary>
    Friend WithEvents btnRemoteAccessHowTo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRobotDemo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMaliShakhsFromMenu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnMaliShakhsSummary As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A TextEdit used for display. What it shows comes from EditValue, which stays Nothing until a
    ''' value is assigned, so code that reads it back should allow for Nothing.
    ''' </summary>
    Friend WithEvents lblPersonPhones As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A LayoutControlItem wraps one control inside a LayoutControl and gives it a caption and a
    ''' size. Changing the item's Visibility shows or hides the control and its caption together,
    ''' which is how a control is hidden inside the layout.
    ''' </summary>
    Friend WithEvents lciPersonPhones As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Same rule as cmbAccounts: EditValue is the chosen item's Value, or Nothing when no item is
    ''' chosen.
    ''' </summary>
    Friend WithEvents cmbPersonUnits As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents lciSideBarPersonUnits As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnTrakoneshha As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAccountsStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTrakoneshhaFromMenu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnBuySupport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAppHowTo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAppGet As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A ToggleSwitch reports its state through the Boolean IsOn. Its Toggled event fires after
    ''' that state has changed, so a handler reads the new value.
    ''' </summary>
    Friend WithEvents tsWithHistory As DevExpress.XtraEditors.ToggleSwitch
    ''' <summary>
    ''' This widget is a control of the project's own type. It is placed in the layout like any
    ''' other control, and because it is Friend, other code in the assembly can reach it through the
    ''' form.
    ''' </summary>
    Friend WithEvents WidgetMonthlyCharges1 As Zenrerix.widgetDues
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents WidgetDakhlKharj1 As Zenrerix.widgetDakhlKharj
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents WidgetCostsAsPieChart1 As Zenrerix.widgetCostsAsPieChart
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRecPaySettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLockUnlockCredit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblPersonLockCredit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciPersonLockCredit As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPersonAssets As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciPersonAssets As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A DockPanel does not hold controls directly; they sit in its ControlContainer. Hiding or
    ''' closing the panel hides everything in that container.
    ''' </summary>
    Friend WithEvents DockPanelQuickSearch As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer2 As DevExpress.XtraBars.Docking.ControlContainer
    ''' <summary>
    ''' A LayoutControl positions its child controls through a tree of groups and items with a
    ''' LayoutControlGroup at the root. A control placed inside it needs a LayoutControlItem in that
    ''' tree to get a place and a size.
    ''' </summary>
    Friend WithEvents LayoutControl5 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup14 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' The grid shows its rows through TileViewPersonsAssets. The TileViewColumn fields below bind
    ''' to data by FieldName, and a hidden column's value can still be read in code.
    ''' </summary>
    Friend WithEvents grdPersonsAssets As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' A repository item is a settings object. Any column whose ColumnEdit points to it gets its
    ''' editor from it, so one instance can serve several columns and a change here affects all of
    ''' them.
    ''' </summary>
    Friend WithEvents RepositoryItemImageComboBoxOwnerAssetTypes As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    ''' <summary>
    ''' A TileView draws each data row as a tile. A column's value appears on the tile only when an
    ''' element of the tile template points to that column. Columns that no element uses still hold
    ''' their values for code to read.
    ''' </summary>
    Friend WithEvents TileViewPersonsAssets As DevExpress.XtraGrid.Views.Tile.TileView
    ''' <summary>
    ''' The TileViewColumn fields from here to TileViewColumnPersonId each bind by FieldName. The
    ''' data source must supply a field of that exact name, or the column stays empty for every
    ''' tile.
    ''' </summary>
    Friend WithEvents TileViewColumnAssetTypeID As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumnAssetNumber As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumnAssetComment As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumnAssetID As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumnAssetPersonUnitID As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumnGroupId As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumnUnitId As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumnName As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents TileViewColumnPersonId As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents lcgPersonsAssets As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnExtraTransactions As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPenaltyProfiles As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEncouragementProfiles As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDiscounts As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' These selectors are controls of the project's own types. They are placed through the layout
    ''' items declared after them, like the built-in controls.
    ''' </summary>
    Friend WithEvents UnitSelector1 As Zenrerix.UnitSelector
    Friend WithEvents PersonSelector1 As Zenrerix.PersonSelector
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A SimpleButton raises Click, and only while Enabled is True. Code that turns the button off
    ''' by disabling it therefore also stops its handler from running.
    ''' </summary>
    Friend WithEvents btnPersonDuesSideBar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciPersonDuesSideBar As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDuesOfUnitSideBar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ribpagegrpSyncWithWeb As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A BarHeaderItem shows its Caption in a bar as a heading and does not react to clicks the way
    ''' a BarButtonItem does. Anything it displays has to be written into Caption.
    ''' </summary>
    Friend WithEvents BarHeaderItemToday As DevExpress.XtraBars.BarHeaderItem
    Friend WithEvents btnUnitResidenceChangeSideBar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciUnitResidenceChangeSideBar As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' This is a BarSubItem, so clicking it opens the items linked under it. Put actions on those
    ''' child items, not on this one.
    ''' </summary>
    Friend WithEvents btnLoan As DevExpress.XtraBars.BarSubItem
    Friend WithEvents btnGrantedLoans As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnReceivedLaons As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPaymentReturn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciPaymentReturn As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Same rule as cmbAccounts: EditValue is the chosen item's Value, or Nothing when no item is
    ''' chosen.
    ''' </summary>
    Friend WithEvents cmbDuesType As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtUsername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciCurrentUser As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtNotPaidDues As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lciNotPaidDues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnViewNotPaidDues As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciViewNotPaidDues As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnCheckNewVersion As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A FlyoutPanel stays out of sight until ShowPopup is called on it and is hidden again by
    ''' HidePopup. Controls inside it only show while it is popped up.
    ''' </summary>
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnViewAccountTransactions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciViewAccountTransactions As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents QucikAccessPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents btnContracts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSupRemo As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockPanelNotifications As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer3 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents grdNotifications As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' Any column whose ColumnEdit points to this repository item gets a multi-line editor. One
    ''' instance serves every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    ''' <summary>
    ''' A GridView draws rows as a table of columns. Its FocusedRowHandle is negative when no data
    ''' row is focused, so code that reads the focused row should check the handle first.
    ''' </summary>
    Friend WithEvents GridViewNotifications As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A GridColumn binds by FieldName in the same way as the tile columns above. A column that
    ''' uses a repository item through ColumnEdit gets its editor from that shared item.
    ''' </summary>
    Friend WithEvents colNotificationDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotificationText As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' An EmptySpaceItem takes up room in a layout without holding a control. When the form is
    ''' resized, it absorbs the extra space so the items around it keep their places.
    ''' </summary>
    Friend WithEvents EmptySpaceItemSpaceUnderCurrentUser As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnGoodDealers As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAssets As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnShowDifference As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroupUpgrade As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnMychHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblUnitsPhones As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmptySpaceItemPictureAsMain As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' A SplitContainerControl has two panels, Panel1 and Panel2, with a splitter between them.
    ''' SplitterPosition holds the divider's place in pixels, measured from the fixed panel.
    ''' </summary>
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LayoutControl6 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup15 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciUnitsPhones As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciUnitDuesSideBar As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciDuesOfUnitSideBar As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lciSodourGhabzVahed2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LayoutControl7 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup16 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnVirtualAccounts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTarazMaliFromMenu As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A PopupMenu appears only when ShowPopup is called on it or when it is set as a button's
    ''' drop-down. Its entries are links to bar items, so one BarButtonItem can sit in several menus
    ''' and raises the same ItemClick from each of them.
    ''' </summary>
    Friend WithEvents dmTarazMali As DevExpress.XtraBars.PopupMenu
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnCalls As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAddDuesFromExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnEkhtarieh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciEkhtarieh As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BarButtonItemExtendSupport As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A MemoEdit holds multi-line text. Text may contain line breaks typed by the user, so code
    ''' that measures or sends the text gets those break characters along with the words.
    ''' </summary>
    Friend WithEvents MemoEditSMSText As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lciSMSText As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSendOneSMS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciSendOneSMS As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnResidenceChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnTransferCredit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Like dmTarazMali, this menu shows nothing until it is popped up. The bar items linked into
    ''' it keep raising their own ItemClick events.
    ''' </summary>
    Friend WithEvents dmPardakhtha As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnCostsFromMenu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrePayments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCalcAndInsertPenalty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnOpenMych As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ribpagegrpSWLinks As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnEkhtariehForUnit As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The field names of these layout items follow the controls they wrap. The link between an
    ''' item and its control is set on the item's Control property, so renaming either field does
    ''' not change which control an item holds.
    ''' </summary>
    Friend WithEvents lciEkhtariehForUnit As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' A class-level Dim is Private to coreMain. This Boolean is False until code sets it.
    ''' </summary>
    Dim mintFechedSMSFromServer As Boolean
    ''' <summary>
    ''' This Integer starts at 0 until code sets it.
    ''' </summary>
    Dim mblnFechedSMSFromServer As Integer
    ''' <summary>
    ''' Starts as False on every new coreMain instance, so anything gated on it is off until code
    ''' sets it.
    ''' </summary>
    Dim mblnUpgradAutomatically As Boolean
    ''' <summary>
    ''' Starts as False on every new coreMain instance; the value is not kept from one instance to
    ''' the next.
    ''' </summary>
    Dim mblnCheckedWarningMovaghat As Boolean
End Class
