<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optDueMoreInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(optDueMoreInfo))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.TabPane1 = New DevExpress.XtraBars.Navigation.TabPane()
        Me.TabNavigationPage1 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtUpdatePerson = New DevExpress.XtraEditors.TextEdit()
        Me.txtUpdateDate = New DevExpress.XtraEditors.TextEdit()
        Me.txtInsertPerson = New DevExpress.XtraEditors.TextEdit()
        Me.txtInsertDate = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabNavigationPage2 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grdDuesOfPenalty = New DevExpress.XtraGrid.GridControl()
        Me.grdviewPenalties = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDuesID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDuesNotPaidAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartialPenaltyAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemSearchLookUpEditContractor = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemImageComboBoxCostType = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.TabNavigationPage3 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grdPaymentHistory = New DevExpress.XtraGrid.GridControl()
        Me.grdviewPaymentHistory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colResidNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaymentDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartialAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemSearchLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.TabNavigationPage4 = New DevExpress.XtraBars.Navigation.TabNavigationPage()
        Me.grdDiscounts = New DevExpress.XtraGrid.GridControl()
        Me.grdviewDiscounts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDiscountDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscountAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemImageComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemSearchLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemImageComboBox4 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPane1.SuspendLayout()
        Me.TabNavigationPage1.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtUpdatePerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUpdateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInsertPerson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInsertDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage2.SuspendLayout()
        CType(Me.grdDuesOfPenalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewPenalties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxCostType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage3.SuspendLayout()
        CType(Me.grdPaymentHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewPaymentHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabNavigationPage4.SuspendLayout()
        CType(Me.grdDiscounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewDiscounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 328)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(109, 36)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "انصراف"
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "arrow_forward.png")
        Me.ImageCollection1.Images.SetKeyName(1, "arrow_next.png")
        Me.ImageCollection1.Images.SetKeyName(2, "Black Add.png")
        Me.ImageCollection1.Images.SetKeyName(3, "delete16.png")
        Me.ImageCollection1.Images.SetKeyName(4, "edit.png")
        '
        'TabPane1
        '
        Me.TabPane1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage1)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage2)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage3)
        Me.TabPane1.Controls.Add(Me.TabNavigationPage4)
        Me.TabPane1.Location = New System.Drawing.Point(12, 2)
        Me.TabPane1.Name = "TabPane1"
        Me.TabPane1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.TabNavigationPage1, Me.TabNavigationPage2, Me.TabNavigationPage3, Me.TabNavigationPage4})
        Me.TabPane1.RegularSize = New System.Drawing.Size(516, 320)
        Me.TabPane1.SelectedPage = Me.TabNavigationPage1
        Me.TabPane1.Size = New System.Drawing.Size(516, 320)
        Me.TabPane1.TabIndex = 65
        '
        'TabNavigationPage1
        '
        Me.TabNavigationPage1.Caption = "اطلاعات ثبت"
        Me.TabNavigationPage1.Controls.Add(Me.LayoutControl1)
        Me.TabNavigationPage1.Name = "TabNavigationPage1"
        Me.TabNavigationPage1.Size = New System.Drawing.Size(498, 275)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.txtUpdatePerson)
        Me.LayoutControl1.Controls.Add(Me.txtUpdateDate)
        Me.LayoutControl1.Controls.Add(Me.txtInsertPerson)
        Me.LayoutControl1.Controls.Add(Me.txtInsertDate)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(498, 275)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtUpdatePerson
        '
        Me.txtUpdatePerson.Location = New System.Drawing.Point(12, 84)
        Me.txtUpdatePerson.Name = "txtUpdatePerson"
        Me.txtUpdatePerson.Properties.ReadOnly = True
        Me.txtUpdatePerson.Size = New System.Drawing.Size(382, 20)
        Me.txtUpdatePerson.StyleController = Me.LayoutControl1
        Me.txtUpdatePerson.TabIndex = 7
        '
        'txtUpdateDate
        '
        Me.txtUpdateDate.Location = New System.Drawing.Point(12, 60)
        Me.txtUpdateDate.Name = "txtUpdateDate"
        Me.txtUpdateDate.Properties.ReadOnly = True
        Me.txtUpdateDate.Size = New System.Drawing.Size(382, 20)
        Me.txtUpdateDate.StyleController = Me.LayoutControl1
        Me.txtUpdateDate.TabIndex = 6
        '
        'txtInsertPerson
        '
        Me.txtInsertPerson.Location = New System.Drawing.Point(12, 36)
        Me.txtInsertPerson.Name = "txtInsertPerson"
        Me.txtInsertPerson.Properties.ReadOnly = True
        Me.txtInsertPerson.Size = New System.Drawing.Size(382, 20)
        Me.txtInsertPerson.StyleController = Me.LayoutControl1
        Me.txtInsertPerson.TabIndex = 5
        '
        'txtInsertDate
        '
        Me.txtInsertDate.Location = New System.Drawing.Point(12, 12)
        Me.txtInsertDate.Name = "txtInsertDate"
        Me.txtInsertDate.Properties.ReadOnly = True
        Me.txtInsertDate.Size = New System.Drawing.Size(382, 20)
        Me.txtInsertDate.StyleController = Me.LayoutControl1
        Me.txtInsertDate.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(498, 275)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem1.Control = Me.txtInsertDate
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(478, 24)
        Me.LayoutControlItem1.Text = "درج  شده در تاریخ"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(89, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 96)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(478, 159)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem2.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem2.Control = Me.txtInsertPerson
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(478, 24)
        Me.LayoutControlItem2.Text = "درج شده توسط"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.txtUpdateDate
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(478, 24)
        Me.LayoutControlItem3.Text = "آخرین ویرایش در تاریخ"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.txtUpdatePerson
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(478, 24)
        Me.LayoutControlItem4.Text = "ویرایش شده توسط"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(89, 13)
        '
        'TabNavigationPage2
        '
        Me.TabNavigationPage2.Caption = "جرائم موجود"
        Me.TabNavigationPage2.Controls.Add(Me.grdDuesOfPenalty)
        Me.TabNavigationPage2.Name = "TabNavigationPage2"
        Me.TabNavigationPage2.Size = New System.Drawing.Size(498, 275)
        '
        'grdDuesOfPenalty
        '
        Me.grdDuesOfPenalty.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grdDuesOfPenalty.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdDuesOfPenalty.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdDuesOfPenalty.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdDuesOfPenalty.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdDuesOfPenalty.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdDuesOfPenalty.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdDuesOfPenalty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdDuesOfPenalty.Location = New System.Drawing.Point(0, 0)
        Me.grdDuesOfPenalty.MainView = Me.grdviewPenalties
        Me.grdDuesOfPenalty.Name = "grdDuesOfPenalty"
        Me.grdDuesOfPenalty.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups, Me.RepositoryItemTextEdit2, Me.RepositoryItemCheckEdit1, Me.RepositoryItemSearchLookUpEditContractor, Me.RepositoryItemImageComboBoxCostType})
        Me.grdDuesOfPenalty.Size = New System.Drawing.Size(498, 275)
        Me.grdDuesOfPenalty.TabIndex = 2
        Me.grdDuesOfPenalty.UseEmbeddedNavigator = True
        Me.grdDuesOfPenalty.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewPenalties})
        '
        'grdviewPenalties
        '
        Me.grdviewPenalties.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewPenalties.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPenalties.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewPenalties.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewPenalties.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewPenalties.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPenalties.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewPenalties.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPenalties.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewPenalties.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPenalties.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewPenalties.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewPenalties.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewPenalties.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPenalties.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewPenalties.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewPenalties.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewPenalties.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewPenalties.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDuesID, Me.colDuesNotPaidAmount, Me.colPartialPenaltyAmount})
        Me.grdviewPenalties.GridControl = Me.grdDuesOfPenalty
        Me.grdviewPenalties.GroupPanelText = "گروهی برای بندی براساس  یک ستون آن را بکشید و اینجا رها کنید"
        Me.grdviewPenalties.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DiscountAmount", Me.colDuesNotPaidAmount, "")})
        Me.grdviewPenalties.Name = "grdviewPenalties"
        Me.grdviewPenalties.OptionsFind.FindNullPrompt = "عبارت مورد جستجو را وارد نمایید..."
        Me.grdviewPenalties.OptionsFind.ShowCloseButton = False
        Me.grdviewPenalties.OptionsPrint.PrintFilterInfo = True
        Me.grdviewPenalties.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewPenalties.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewPenalties.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewPenalties.OptionsView.RowAutoHeight = True
        Me.grdviewPenalties.OptionsView.ShowFooter = True
        Me.grdviewPenalties.OptionsView.ShowGroupPanel = False
        '
        'colDuesID
        '
        Me.colDuesID.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesID.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesID.Caption = "شناسه"
        Me.colDuesID.FieldName = "FinancialTransactionId"
        Me.colDuesID.Name = "colDuesID"
        Me.colDuesID.OptionsColumn.AllowEdit = False
        Me.colDuesID.OptionsColumn.AllowFocus = False
        Me.colDuesID.OptionsColumn.ReadOnly = True
        Me.colDuesID.Visible = True
        Me.colDuesID.VisibleIndex = 0
        '
        'colDuesNotPaidAmount
        '
        Me.colDuesNotPaidAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colDuesNotPaidAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDuesNotPaidAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colDuesNotPaidAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDuesNotPaidAmount.Caption = "مبلغ جریمه نشده"
        Me.colDuesNotPaidAmount.DisplayFormat.FormatString = "n0"
        Me.colDuesNotPaidAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDuesNotPaidAmount.FieldName = "DuesNotPaidAmount"
        Me.colDuesNotPaidAmount.MaxWidth = 150
        Me.colDuesNotPaidAmount.MinWidth = 80
        Me.colDuesNotPaidAmount.Name = "colDuesNotPaidAmount"
        Me.colDuesNotPaidAmount.OptionsColumn.AllowEdit = False
        Me.colDuesNotPaidAmount.OptionsColumn.AllowFocus = False
        Me.colDuesNotPaidAmount.OptionsColumn.ReadOnly = True
        Me.colDuesNotPaidAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DuesNotPaidAmount", "{0:n0}")})
        Me.colDuesNotPaidAmount.Visible = True
        Me.colDuesNotPaidAmount.VisibleIndex = 1
        Me.colDuesNotPaidAmount.Width = 80
        '
        'colPartialPenaltyAmount
        '
        Me.colPartialPenaltyAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPartialPenaltyAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPartialPenaltyAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPartialPenaltyAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPartialPenaltyAmount.Caption = "مبلغ جریمه شده"
        Me.colPartialPenaltyAmount.DisplayFormat.FormatString = "n0"
        Me.colPartialPenaltyAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPartialPenaltyAmount.FieldName = "PartialAmount"
        Me.colPartialPenaltyAmount.Name = "colPartialPenaltyAmount"
        Me.colPartialPenaltyAmount.OptionsColumn.AllowEdit = False
        Me.colPartialPenaltyAmount.OptionsColumn.AllowFocus = False
        Me.colPartialPenaltyAmount.OptionsColumn.ReadOnly = True
        Me.colPartialPenaltyAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PartialAmount", "{0:n0}")})
        Me.colPartialPenaltyAmount.Visible = True
        Me.colPartialPenaltyAmount.VisibleIndex = 2
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = "RepositoryItemImageComboBoxGroups"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "n0"
        Me.RepositoryItemTextEdit2.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemSearchLookUpEditContractor
        '
        Me.RepositoryItemSearchLookUpEditContractor.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditContractor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditContractor.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEditContractor.Name = "RepositoryItemSearchLookUpEditContractor"
        Me.RepositoryItemSearchLookUpEditContractor.NullText = ""
        Me.RepositoryItemSearchLookUpEditContractor.ValueMember = "PersonId"
        Me.RepositoryItemSearchLookUpEditContractor.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemImageComboBoxCostType
        '
        Me.RepositoryItemImageComboBoxCostType.AutoHeight = False
        Me.RepositoryItemImageComboBoxCostType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemImageComboBoxCostType.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("آبونمان", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("جریمه", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شارژ", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ایمنی و بهداشت", 4, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("اجاره", 5, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پروژه عمرانی", 6, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("سایر", 7, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("جایزه", 8, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزینه خرید کارت", 9, -1)})
        Me.RepositoryItemImageComboBoxCostType.Name = "RepositoryItemImageComboBoxCostType"
        '
        'TabNavigationPage3
        '
        Me.TabNavigationPage3.Caption = "TabNavigationPage3"
        Me.TabNavigationPage3.Controls.Add(Me.grdPaymentHistory)
        Me.TabNavigationPage3.Name = "TabNavigationPage3"
        Me.TabNavigationPage3.PageText = "پرداختی ها"
        Me.TabNavigationPage3.Size = New System.Drawing.Size(498, 275)
        '
        'grdPaymentHistory
        '
        Me.grdPaymentHistory.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grdPaymentHistory.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdPaymentHistory.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdPaymentHistory.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdPaymentHistory.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdPaymentHistory.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdPaymentHistory.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdPaymentHistory.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdPaymentHistory.Location = New System.Drawing.Point(0, 0)
        Me.grdPaymentHistory.MainView = Me.grdviewPaymentHistory
        Me.grdPaymentHistory.Name = "grdPaymentHistory"
        Me.grdPaymentHistory.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit2, Me.RepositoryItemImageComboBox1, Me.RepositoryItemTextEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemSearchLookUpEdit1, Me.RepositoryItemImageComboBox2})
        Me.grdPaymentHistory.Size = New System.Drawing.Size(498, 275)
        Me.grdPaymentHistory.TabIndex = 3
        Me.grdPaymentHistory.UseEmbeddedNavigator = True
        Me.grdPaymentHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewPaymentHistory})
        '
        'grdviewPaymentHistory
        '
        Me.grdviewPaymentHistory.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewPaymentHistory.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPaymentHistory.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewPaymentHistory.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewPaymentHistory.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewPaymentHistory.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPaymentHistory.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewPaymentHistory.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPaymentHistory.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewPaymentHistory.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPaymentHistory.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewPaymentHistory.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewPaymentHistory.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewPaymentHistory.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewPaymentHistory.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewPaymentHistory.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewPaymentHistory.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewPaymentHistory.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewPaymentHistory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colResidNo, Me.colPaymentDate, Me.colPartialAmount})
        Me.grdviewPaymentHistory.GridControl = Me.grdPaymentHistory
        Me.grdviewPaymentHistory.GroupPanelText = "گروهی برای بندی براساس  یک ستون آن را بکشید و اینجا رها کنید"
        Me.grdviewPaymentHistory.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DiscountAmount", Me.colPaymentDate, "")})
        Me.grdviewPaymentHistory.Name = "grdviewPaymentHistory"
        Me.grdviewPaymentHistory.OptionsFind.FindNullPrompt = "عبارت مورد جستجو را وارد نمایید..."
        Me.grdviewPaymentHistory.OptionsFind.ShowCloseButton = False
        Me.grdviewPaymentHistory.OptionsPrint.PrintFilterInfo = True
        Me.grdviewPaymentHistory.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewPaymentHistory.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewPaymentHistory.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewPaymentHistory.OptionsView.RowAutoHeight = True
        Me.grdviewPaymentHistory.OptionsView.ShowFooter = True
        Me.grdviewPaymentHistory.OptionsView.ShowGroupPanel = False
        '
        'colResidNo
        '
        Me.colResidNo.AppearanceCell.Options.UseTextOptions = True
        Me.colResidNo.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colResidNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colResidNo.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colResidNo.Caption = "سریال رسید"
        Me.colResidNo.FieldName = "ResidNo"
        Me.colResidNo.Name = "colResidNo"
        Me.colResidNo.OptionsColumn.AllowEdit = False
        Me.colResidNo.OptionsColumn.AllowFocus = False
        Me.colResidNo.OptionsColumn.ReadOnly = True
        Me.colResidNo.Visible = True
        Me.colResidNo.VisibleIndex = 0
        '
        'colPaymentDate
        '
        Me.colPaymentDate.AppearanceCell.Options.UseTextOptions = True
        Me.colPaymentDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPaymentDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaymentDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaymentDate.Caption = "تاریخ پرداخت"
        Me.colPaymentDate.FieldName = "PaymentDate"
        Me.colPaymentDate.MaxWidth = 150
        Me.colPaymentDate.MinWidth = 80
        Me.colPaymentDate.Name = "colPaymentDate"
        Me.colPaymentDate.OptionsColumn.AllowEdit = False
        Me.colPaymentDate.OptionsColumn.AllowFocus = False
        Me.colPaymentDate.OptionsColumn.ReadOnly = True
        Me.colPaymentDate.Visible = True
        Me.colPaymentDate.VisibleIndex = 1
        Me.colPaymentDate.Width = 80
        '
        'colPartialAmount
        '
        Me.colPartialAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colPartialAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colPartialAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colPartialAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPartialAmount.Caption = "مبلغ پرداختی"
        Me.colPartialAmount.DisplayFormat.FormatString = "n0"
        Me.colPartialAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPartialAmount.FieldName = "PaidAmount"
        Me.colPartialAmount.Name = "colPartialAmount"
        Me.colPartialAmount.OptionsColumn.AllowEdit = False
        Me.colPartialAmount.OptionsColumn.AllowFocus = False
        Me.colPartialAmount.OptionsColumn.ReadOnly = True
        Me.colPartialAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "PaidAmount", "{0:n0}")})
        Me.colPartialAmount.Visible = True
        Me.colPartialAmount.VisibleIndex = 2
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "n0"
        Me.RepositoryItemTextEdit1.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'RepositoryItemSearchLookUpEdit1
        '
        Me.RepositoryItemSearchLookUpEdit1.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit1.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEdit1.Name = "RepositoryItemSearchLookUpEdit1"
        Me.RepositoryItemSearchLookUpEdit1.NullText = ""
        Me.RepositoryItemSearchLookUpEdit1.ValueMember = "PersonId"
        Me.RepositoryItemSearchLookUpEdit1.View = Me.GridView4
        '
        'GridView4
        '
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemImageComboBox2
        '
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.RepositoryItemImageComboBox2.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("آبونمان", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("جریمه", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شارژ", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ایمنی و بهداشت", 4, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("اجاره", 5, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پروژه عمرانی", 6, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("سایر", 7, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("جایزه", 8, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزینه خرید کارت", 9, -1)})
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        '
        'TabNavigationPage4
        '
        Me.TabNavigationPage4.Caption = "TabNavigationPage4"
        Me.TabNavigationPage4.Controls.Add(Me.grdDiscounts)
        Me.TabNavigationPage4.Name = "TabNavigationPage4"
        Me.TabNavigationPage4.PageText = "تخفیف های موجود"
        Me.TabNavigationPage4.Size = New System.Drawing.Size(498, 275)
        '
        'grdDiscounts
        '
        Me.grdDiscounts.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grdDiscounts.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdDiscounts.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdDiscounts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdDiscounts.Location = New System.Drawing.Point(0, 0)
        Me.grdDiscounts.MainView = Me.grdviewDiscounts
        Me.grdDiscounts.Name = "grdDiscounts"
        Me.grdDiscounts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3, Me.RepositoryItemImageComboBox3, Me.RepositoryItemTextEdit3, Me.RepositoryItemCheckEdit3, Me.RepositoryItemSearchLookUpEdit2, Me.RepositoryItemImageComboBox4})
        Me.grdDiscounts.Size = New System.Drawing.Size(498, 275)
        Me.grdDiscounts.TabIndex = 4
        Me.grdDiscounts.UseEmbeddedNavigator = True
        Me.grdDiscounts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewDiscounts})
        '
        'grdviewDiscounts
        '
        Me.grdviewDiscounts.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewDiscounts.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewDiscounts.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewDiscounts.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewDiscounts.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewDiscounts.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewDiscounts.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdviewDiscounts.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewDiscounts.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewDiscounts.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdviewDiscounts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDiscountDate, Me.colDiscountAmount})
        Me.grdviewDiscounts.GridControl = Me.grdDiscounts
        Me.grdviewDiscounts.GroupPanelText = "گروهی برای بندی براساس  یک ستون آن را بکشید و اینجا رها کنید"
        Me.grdviewDiscounts.GroupSummary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridGroupSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DiscountAmount", Me.colDiscountDate, "")})
        Me.grdviewDiscounts.Name = "grdviewDiscounts"
        Me.grdviewDiscounts.OptionsFind.FindNullPrompt = "عبارت مورد جستجو را وارد نمایید..."
        Me.grdviewDiscounts.OptionsFind.ShowCloseButton = False
        Me.grdviewDiscounts.OptionsPrint.PrintFilterInfo = True
        Me.grdviewDiscounts.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewDiscounts.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewDiscounts.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewDiscounts.OptionsView.RowAutoHeight = True
        Me.grdviewDiscounts.OptionsView.ShowFooter = True
        Me.grdviewDiscounts.OptionsView.ShowGroupPanel = False
        '
        'colDiscountDate
        '
        Me.colDiscountDate.AppearanceCell.Options.UseTextOptions = True
        Me.colDiscountDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDiscountDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiscountDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDiscountDate.Caption = "تاریخ پرداخت"
        Me.colDiscountDate.FieldName = "DiscountDate"
        Me.colDiscountDate.MaxWidth = 150
        Me.colDiscountDate.MinWidth = 80
        Me.colDiscountDate.Name = "colDiscountDate"
        Me.colDiscountDate.OptionsColumn.AllowEdit = False
        Me.colDiscountDate.OptionsColumn.AllowFocus = False
        Me.colDiscountDate.OptionsColumn.ReadOnly = True
        Me.colDiscountDate.Visible = True
        Me.colDiscountDate.VisibleIndex = 0
        Me.colDiscountDate.Width = 80
        '
        'colDiscountAmount
        '
        Me.colDiscountAmount.AppearanceCell.Options.UseTextOptions = True
        Me.colDiscountAmount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colDiscountAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colDiscountAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDiscountAmount.Caption = "مبلغ پرداختی"
        Me.colDiscountAmount.DisplayFormat.FormatString = "n0"
        Me.colDiscountAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDiscountAmount.FieldName = "DiscountAmount"
        Me.colDiscountAmount.Name = "colDiscountAmount"
        Me.colDiscountAmount.OptionsColumn.AllowEdit = False
        Me.colDiscountAmount.OptionsColumn.AllowFocus = False
        Me.colDiscountAmount.OptionsColumn.ReadOnly = True
        Me.colDiscountAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "DiscountAmount", "{0:n0}")})
        Me.colDiscountAmount.Visible = True
        Me.colDiscountAmount.VisibleIndex = 1
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'RepositoryItemImageComboBox3
        '
        Me.RepositoryItemImageComboBox3.AutoHeight = False
        Me.RepositoryItemImageComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox3.Name = "RepositoryItemImageComboBox3"
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Mask.EditMask = "n0"
        Me.RepositoryItemTextEdit3.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'RepositoryItemSearchLookUpEdit2
        '
        Me.RepositoryItemSearchLookUpEdit2.AutoHeight = False
        Me.RepositoryItemSearchLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEdit2.DisplayMember = "FullName"
        Me.RepositoryItemSearchLookUpEdit2.Name = "RepositoryItemSearchLookUpEdit2"
        Me.RepositoryItemSearchLookUpEdit2.NullText = ""
        Me.RepositoryItemSearchLookUpEdit2.ValueMember = "PersonId"
        Me.RepositoryItemSearchLookUpEdit2.View = Me.GridView5
        '
        'GridView5
        '
        Me.GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemImageComboBox4
        '
        Me.RepositoryItemImageComboBox4.AutoHeight = False
        Me.RepositoryItemImageComboBox4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.RepositoryItemImageComboBox4.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("آبونمان", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("جریمه", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شارژ", 3, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ایمنی و بهداشت", 4, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("اجاره", 5, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("پروژه عمرانی", 6, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("سایر", 7, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("جایزه", 8, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("هزینه خرید کارت", 9, -1)})
        Me.RepositoryItemImageComboBox4.Name = "RepositoryItemImageComboBox4"
        '
        'optDueMoreInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(538, 373)
        Me.Controls.Add(Me.TabPane1)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "optDueMoreInfo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اطلاعات تکمیلی"
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPane1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPane1.ResumeLayout(False)
        Me.TabNavigationPage1.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtUpdatePerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUpdateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInsertPerson.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInsertDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage2.ResumeLayout(False)
        CType(Me.grdDuesOfPenalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewPenalties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditContractor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxCostType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage3.ResumeLayout(False)
        CType(Me.grdPaymentHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewPaymentHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabNavigationPage4.ResumeLayout(False)
        CType(Me.grdDiscounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewDiscounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents TabPane1 As DevExpress.XtraBars.Navigation.TabPane
    Friend WithEvents TabNavigationPage1 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents TabNavigationPage2 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grdDuesOfPenalty As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewPenalties As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDuesNotPaidAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemSearchLookUpEditContractor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemImageComboBoxCostType As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtUpdatePerson As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUpdateDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInsertPerson As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInsertDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colDuesID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartialPenaltyAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TabNavigationPage3 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grdPaymentHistory As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewPaymentHistory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colResidNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartialAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents TabNavigationPage4 As DevExpress.XtraBars.Navigation.TabNavigationPage
    Friend WithEvents grdDiscounts As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewDiscounts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDiscountDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscountAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemImageComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoryItemImageComboBox4 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
End Class
