<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBedehkaran
    Inherits DevExpress.XtraEditors.XtraForm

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zenrerix.rptBedehkaran))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton
        Me.btnPay = New DevExpress.XtraEditors.SimpleButton
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton
        Me.grdResult = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDebitList = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.colLastDeposite = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl
        Me.btnSaveTitle = New DevExpress.XtraEditors.SimpleButton
        Me.txtCustomTitle = New DevExpress.XtraEditors.TextEdit
        Me.chkShowDetails = New DevExpress.XtraEditors.CheckEdit
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtCustomTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShowDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.btnPay)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(882, 278, 450, 400)
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(767, 542)
        Me.LayoutControl1.TabIndex = 47
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(473, 499)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(139, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 117
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'btnPay
        '
        Me.btnPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPay.Image = CType(resources.GetObject("btnPay.Image"), System.Drawing.Image)
        Me.btnPay.Location = New System.Drawing.Point(616, 499)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Size = New System.Drawing.Size(146, 38)
        Me.btnPay.StyleController = Me.LayoutControl1
        Me.btnPay.TabIndex = 49
        Me.btnPay.Text = "دریافت وجه"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(5, 499)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(118, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "بازگشت"
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdResult.DataMember = "ChatTable"
        '
        '
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "بعدی-صفحه"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبلی-صفحه"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "{0} ردیف از {1}"
        Me.grdResult.Location = New System.Drawing.Point(5, 5)
        Me.grdResult.MainView = Me.GridView1
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBox1})
        Me.grdResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdResult.Size = New System.Drawing.Size(757, 470)
        Me.grdResult.TabIndex = 7
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colColumn2, Me.colColumn3, Me.colColumn4, Me.colColumn5, Me.colColumn6, Me.colColumn7, Me.colDebitList, Me.colLastDeposite})
        Me.GridView1.GridControl = Me.grdResult
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "جستجو کنید ..."
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintDetails = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colColumn3, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView1.ViewCaption = "IP Address Details"
        '
        'colColumn2
        '
        Me.colColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn2.Caption = "مبلغ رسمی"
        Me.colColumn2.DisplayFormat.FormatString = "n0"
        Me.colColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colColumn2.FieldName = "Col3"
        Me.colColumn2.MaxWidth = 120
        Me.colColumn2.MinWidth = 100
        Me.colColumn2.Name = "colColumn2"
        Me.colColumn2.OptionsColumn.AllowEdit = False
        Me.colColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Col3", "{0:n0}")})
        Me.colColumn2.Visible = True
        Me.colColumn2.VisibleIndex = 3
        Me.colColumn2.Width = 100
        '
        'colColumn3
        '
        Me.colColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn3.Caption = "شماره"
        Me.colColumn3.FieldName = "Col1"
        Me.colColumn3.MaxWidth = 150
        Me.colColumn3.Name = "colColumn3"
        Me.colColumn3.OptionsColumn.AllowEdit = False
        Me.colColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Col1", "{0} نفر")})
        Me.colColumn3.Visible = True
        Me.colColumn3.VisibleIndex = 0
        Me.colColumn3.Width = 84
        '
        'colColumn4
        '
        Me.colColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colColumn4.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn4.Caption = "نام"
        Me.colColumn4.FieldName = "Col4"
        Me.colColumn4.MaxWidth = 150
        Me.colColumn4.Name = "colColumn4"
        Me.colColumn4.OptionsColumn.AllowEdit = False
        Me.colColumn4.Visible = True
        Me.colColumn4.VisibleIndex = 1
        Me.colColumn4.Width = 110
        '
        'colColumn5
        '
        Me.colColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn5.Caption = "مبلغ درخواست وجه"
        Me.colColumn5.DisplayFormat.FormatString = "n0"
        Me.colColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colColumn5.FieldName = "Col6"
        Me.colColumn5.MaxWidth = 120
        Me.colColumn5.MinWidth = 100
        Me.colColumn5.Name = "colColumn5"
        Me.colColumn5.OptionsColumn.AllowEdit = False
        Me.colColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Col6", "{0:n0}")})
        Me.colColumn5.Visible = True
        Me.colColumn5.VisibleIndex = 2
        Me.colColumn5.Width = 100
        '
        'colColumn6
        '
        Me.colColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colColumn6.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn6.Caption = "بدهکاری"
        Me.colColumn6.DisplayFormat.FormatString = "n0"
        Me.colColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colColumn6.FieldName = "Col7"
        Me.colColumn6.MaxWidth = 120
        Me.colColumn6.MinWidth = 100
        Me.colColumn6.Name = "colColumn6"
        Me.colColumn6.OptionsColumn.AllowEdit = False
        Me.colColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Col7", "{0:n0}")})
        Me.colColumn6.Visible = True
        Me.colColumn6.VisibleIndex = 4
        Me.colColumn6.Width = 100
        '
        'colColumn7
        '
        Me.colColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn7.Caption = "تلفن"
        Me.colColumn7.FieldName = "Col10"
        Me.colColumn7.MaxWidth = 300
        Me.colColumn7.MinWidth = 80
        Me.colColumn7.Name = "colColumn7"
        Me.colColumn7.OptionsColumn.AllowEdit = False
        Me.colColumn7.Width = 80
        '
        'colDebitList
        '
        Me.colDebitList.AppearanceHeader.Options.UseTextOptions = True
        Me.colDebitList.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDebitList.Caption = "ماه های بدهکار"
        Me.colDebitList.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colDebitList.FieldName = "Col13"
        Me.colDebitList.MaxWidth = 400
        Me.colDebitList.Name = "colDebitList"
        Me.colDebitList.OptionsColumn.AllowEdit = False
        Me.colDebitList.Visible = True
        Me.colDebitList.VisibleIndex = 6
        Me.colDebitList.Width = 95
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colLastDeposite
        '
        Me.colLastDeposite.AppearanceHeader.Options.UseTextOptions = True
        Me.colLastDeposite.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLastDeposite.Caption = "تاریخ آخرین واریز وجه"
        Me.colLastDeposite.FieldName = "Col12"
        Me.colLastDeposite.MaxWidth = 84
        Me.colLastDeposite.Name = "colLastDeposite"
        Me.colLastDeposite.OptionsColumn.AllowEdit = False
        Me.colLastDeposite.Visible = True
        Me.colLastDeposite.VisibleIndex = 5
        Me.colLastDeposite.Width = 80
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "Root"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.LayoutControlItem11, Me.EmptySpaceItem2, Me.EmptySpaceItem1, Me.LayoutControlItem1, Me.LayoutControlItem5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(767, 542)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnClose
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 494)
        Me.LayoutControlItem12.MaxSize = New System.Drawing.Size(122, 42)
        Me.LayoutControlItem12.MinSize = New System.Drawing.Size(122, 42)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(122, 42)
        Me.LayoutControlItem12.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.grdResult
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(761, 474)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 474)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(231, 20)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(231, 20)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(761, 20)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(122, 494)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(346, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnPay
        Me.LayoutControlItem1.Location = New System.Drawing.Point(611, 494)
        Me.LayoutControlItem1.MaxSize = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem5.Location = New System.Drawing.Point(468, 494)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(143, 42)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(143, 42)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(143, 42)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.BottomToTop
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(767, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(19, 542)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("5cb108c5-29cb-49e0-8395-e1851e2e5d22")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockAsTabbedDocument = False
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowDockTop = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.Options.ShowMaximizeButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(235, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(235, 542)
        Me.DockPanel1.Text = "جستجو هوشمند"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(226, 515)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnSaveTitle)
        Me.LayoutControl2.Controls.Add(Me.txtCustomTitle)
        Me.LayoutControl2.Controls.Add(Me.chkShowDetails)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(226, 515)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnSaveTitle
        '
        Me.btnSaveTitle.Image = CType(resources.GetObject("btnSaveTitle.Image"), System.Drawing.Image)
        Me.btnSaveTitle.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSaveTitle.Location = New System.Drawing.Point(2, 25)
        Me.btnSaveTitle.Name = "btnSaveTitle"
        Me.btnSaveTitle.Size = New System.Drawing.Size(24, 22)
        Me.btnSaveTitle.StyleController = Me.LayoutControl2
        Me.btnSaveTitle.TabIndex = 60
        Me.btnSaveTitle.Text = "ذخیره عنوان سفارشی گزارش"
        '
        'txtCustomTitle
        '
        Me.txtCustomTitle.EditValue = "*"
        Me.txtCustomTitle.Location = New System.Drawing.Point(30, 25)
        Me.txtCustomTitle.Name = "txtCustomTitle"
        Me.txtCustomTitle.Properties.NullValuePrompt = "عنوان مورد نظر را تایپ کنید"
        Me.txtCustomTitle.Properties.NullValuePromptShowForEmptyValue = True
        Me.txtCustomTitle.Size = New System.Drawing.Size(132, 20)
        Me.txtCustomTitle.StyleController = Me.LayoutControl2
        Me.txtCustomTitle.TabIndex = 79
        '
        'chkShowDetails
        '
        Me.chkShowDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkShowDetails.EditValue = True
        Me.chkShowDetails.Location = New System.Drawing.Point(2, 2)
        Me.chkShowDetails.Name = "chkShowDetails"
        Me.chkShowDetails.Properties.Caption = "نمایش جزئیات"
        Me.chkShowDetails.Size = New System.Drawing.Size(222, 19)
        Me.chkShowDetails.StyleController = Me.LayoutControl2
        Me.chkShowDetails.TabIndex = 49
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.EmptySpaceItem3, Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(226, 515)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.chkShowDetails
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(226, 23)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 49)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(226, 466)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtCustomTitle
        Me.LayoutControlItem3.Location = New System.Drawing.Point(28, 23)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(198, 26)
        Me.LayoutControlItem3.Text = "عنوان سفارشی"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(59, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnSaveTitle
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Bedehkaran.xls"
        Me.SaveFileDialog1.Filter = "Excel files (*.xlsx)|*.xlsx"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "خروجی اکسل"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemPrintGrid, Me.BarButtonItemExport2Excel})
        Me.BarManager1.MaxItemId = 2
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(786, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 542)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(786, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 542)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(786, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 542)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ گرید"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'rptBedehkaran
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(786, 542)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(742, 580)
        Me.Name = "rptBedehkaran"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "لیست بدهکاران"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtCustomTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnPay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colDebitList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents chkShowDetails As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents txtCustomTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSaveTitle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents colLastDeposite As DevExpress.XtraGrid.Columns.GridColumn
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
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
End Class
