<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptBestankaran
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptBestankaran))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.chkOnlyContractors = New DevExpress.XtraEditors.CheckEdit()
        Me.btnPay = New DevExpress.XtraEditors.SimpleButton()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkOnlyContractors.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.chkOnlyContractors)
        Me.LayoutControl1.Controls.Add(Me.btnPay)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(786, 542)
        Me.LayoutControl1.TabIndex = 47
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(513, 499)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(118, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 116
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'chkOnlyContractors
        '
        Me.chkOnlyContractors.Location = New System.Drawing.Point(513, 470)
        Me.chkOnlyContractors.Name = "chkOnlyContractors"
        Me.chkOnlyContractors.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.chkOnlyContractors.Properties.Appearance.Options.UseFont = True
        Me.chkOnlyContractors.Properties.Caption = "فقط بستانکاران"
        Me.chkOnlyContractors.Size = New System.Drawing.Size(268, 25)
        Me.chkOnlyContractors.StyleController = Me.LayoutControl1
        Me.chkOnlyContractors.TabIndex = 56
        '
        'btnPay
        '
        Me.btnPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPay.Image = CType(resources.GetObject("btnPay.Image"), System.Drawing.Image)
        Me.btnPay.Location = New System.Drawing.Point(635, 499)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Size = New System.Drawing.Size(146, 38)
        Me.btnPay.StyleController = Me.LayoutControl1
        Me.btnPay.TabIndex = 48
        Me.btnPay.Text = "دریافت وجه"
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdResult.DataMember = "AdilOrderDetail"
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "برو به اولین رکورد"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "برو به آخرین رکورد"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "برو به رکورد بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "انتقال به 30 رکورد بعد"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "برو به رکورد قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "انتقال به 30 رکورد قبل"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "ردیف {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(5, 5)
        Me.grdResult.MainView = Me.GridView1
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdResult.Size = New System.Drawing.Size(776, 461)
        Me.grdResult.TabIndex = 48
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colColumn2, Me.colColumn3, Me.colColumn4, Me.colColumn5, Me.colColumn6, Me.colPersonID})
        Me.GridView1.GridControl = Me.grdResult
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "متن مورد نظر را جستجو کنید"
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
        Me.GridView1.ViewCaption = "لیست"
        '
        'colColumn2
        '
        Me.colColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colColumn2.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn2.Caption = "جمع مبالغ سفارشات"
        Me.colColumn2.DisplayFormat.FormatString = "n0"
        Me.colColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colColumn2.FieldName = "TotalPayable"
        Me.colColumn2.Name = "colColumn2"
        Me.colColumn2.OptionsColumn.AllowEdit = False
        Me.colColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotalPayable", "{0:n0}")})
        Me.colColumn2.Visible = True
        Me.colColumn2.VisibleIndex = 3
        Me.colColumn2.Width = 100
        '
        'colColumn3
        '
        Me.colColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.colColumn3.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.colColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumn3.Caption = "تعداد فاکتور"
        Me.colColumn3.FieldName = "Orders"
        Me.colColumn3.Name = "colColumn3"
        Me.colColumn3.OptionsColumn.AllowEdit = False
        Me.colColumn3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Orders", "جمع {0}")})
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
        Me.colColumn4.FieldName = "Name"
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
        Me.colColumn5.Caption = "بستانکار بابت وجوه استفاده شده"
        Me.colColumn5.DisplayFormat.FormatString = "n0"
        Me.colColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colColumn5.FieldName = "TotalOrderAmount"
        Me.colColumn5.MaxWidth = 150
        Me.colColumn5.MinWidth = 100
        Me.colColumn5.Name = "colColumn5"
        Me.colColumn5.OptionsColumn.AllowEdit = False
        Me.colColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "TotalOrderAmount", "{0:n0}")})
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
        Me.colColumn6.Caption = "کاستی"
        Me.colColumn6.DisplayFormat.FormatString = "n0"
        Me.colColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colColumn6.FieldName = "Kasti"
        Me.colColumn6.Name = "colColumn6"
        Me.colColumn6.OptionsColumn.AllowEdit = False
        Me.colColumn6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kasti", "{0:n0}")})
        Me.colColumn6.Visible = True
        Me.colColumn6.VisibleIndex = 4
        Me.colColumn6.Width = 60
        '
        'colPersonID
        '
        Me.colPersonID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPersonID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonID.Caption = "کد شخص"
        Me.colPersonID.FieldName = "PersonID"
        Me.colPersonID.MaxWidth = 300
        Me.colPersonID.MinWidth = 80
        Me.colPersonID.Name = "colPersonID"
        Me.colPersonID.OptionsColumn.AllowEdit = False
        Me.colPersonID.Width = 80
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
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.EmptySpaceItem1, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.EmptySpaceItem3, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(786, 542)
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
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(122, 494)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(386, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdResult
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(780, 465)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnPay
        Me.LayoutControlItem2.Location = New System.Drawing.Point(630, 494)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(150, 42)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.chkOnlyContractors
        Me.LayoutControlItem3.Location = New System.Drawing.Point(508, 465)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(272, 29)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(272, 29)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(272, 29)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 465)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(508, 29)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem4.Location = New System.Drawing.Point(508, 494)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(122, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Workflow.png"
        Me.SaveFileDialog1.Filter = "Excel|*.xlsx"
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
        Me.BarButtonItemPrintGrid.Caption = "پیش نمایش چاپ"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'rptBestankaran
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(786, 542)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(742, 580)
        Me.Name = "rptBestankaran"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "پرداخت وجوه به پیمانکاران"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkOnlyContractors.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkOnlyContractors As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
End Class
