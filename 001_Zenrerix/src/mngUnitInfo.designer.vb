Partial Class mngUnitInfo
    Inherits DevExpress.XtraEditors.XtraForm

    'Windows Form Designer generated code
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngUnitInfo))
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddResidenceRecord = New DevExpress.XtraEditors.SimpleButton()
        Me.grdResidenceRecords = New DevExpress.XtraGrid.GridControl()
        Me.grdviewResidenceRecords = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPersonName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChangeDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInsertDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxResidenceStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colPersonCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnDocumentsOwner = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeleteOwner = New DevExpress.XtraEditors.SimpleButton()
        Me.grdOwnerAssets = New DevExpress.XtraEditors.GroupControl()
        Me.grdOwnerAsset = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOwnerAssetTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxOwnerAssetTypes = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colOwnerAssetNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerAssetComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerAssetID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerAssetPersonUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdOwners = New DevExpress.XtraGrid.GridControl()
        Me.GridViewOwners = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOwnerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditOwner = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.RepositoryItemSearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOwnerUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerCountPerson = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colOwnerEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colOwnerEntryDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonUnitOwnerID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerIsOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnerRealState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnDocumentsTenant = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeleteTenant = New DevExpress.XtraEditors.SimpleButton()
        Me.grpTenantAsset = New DevExpress.XtraEditors.GroupControl()
        Me.grdTenantAssets = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTenantAssetTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxTenantAssetTypes = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colTenantAssetNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantAssetComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantAssetID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantAssetPersonUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdTenants = New DevExpress.XtraGrid.GridControl()
        Me.GridViewTenants = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTenantID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSearchLookUpEditPersons = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTenantUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantPersonsCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colTenantEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colTenantEntryDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantIsOwner = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTenantOwnerID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxOwners = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colTenantRealState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonUnitTenantID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.grdUnitAsset = New DevExpress.XtraGrid.GridControl()
        Me.GridViewUnitAssets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitAssetTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxUnitAssetTypes = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colUnitAssetNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitAssetComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitAssetAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitAssetUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitAssetID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.chkAutoSaveChanges = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.UnitSelector1 = New Zenrerix.UnitSelector()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.grdResidenceRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewResidenceRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxResidenceStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.grdOwnerAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grdOwnerAssets.SuspendLayout()
        CType(Me.grdOwnerAsset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxOwnerAssetTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdOwners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewOwners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditOwner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.grpTenantAsset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTenantAsset.SuspendLayout()
        CType(Me.grdTenantAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxTenantAssetTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTenants, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTenants, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxOwners, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.grdUnitAsset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUnitAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxUnitAssetTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.chkAutoSaveChanges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(759, 531)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(114, 36)
        Me.btnSaveChanges.TabIndex = 1
        Me.btnSaveChanges.Text = "ﺬﺧ"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(9, 531)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(114, 36)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "ﻥﺎﺘﺴﺑ"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(343, 531)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(110, 36)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "ﭖ"
        Me.btnPrint.Visible = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(8, 34)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage4
        Me.XtraTabControl1.Size = New System.Drawing.Size(869, 491)
        Me.XtraTabControl1.TabIndex = 31
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.btnAddResidenceRecord)
        Me.XtraTabPage4.Controls.Add(Me.grdResidenceRecords)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(863, 463)
        Me.XtraTabPage4.Text = "ﺖﻨﻛﺎﺳ"
        '
        'btnAddResidenceRecord
        '
        Me.btnAddResidenceRecord.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddResidenceRecord.Image = CType(resources.GetObject("btnAddResidenceRecord.Image"), System.Drawing.Image)
        Me.btnAddResidenceRecord.Location = New System.Drawing.Point(736, 421)
        Me.btnAddResidenceRecord.Name = "btnAddResidenceRecord"
        Me.btnAddResidenceRecord.Size = New System.Drawing.Size(124, 36)
        Me.btnAddResidenceRecord.TabIndex = 36
        Me.btnAddResidenceRecord.Text = "ﺪﻴﺟ ﮓﻴﺨﺷ"
        Me.btnAddResidenceRecord.Visible = False
        '
        'grdResidenceRecords
        '
        Me.grdResidenceRecords.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.Append.Hint = "ﺪﻳﺎﻳ ﺭﺩ ﻲﻠﺻﺍ ﻝﻭﺪﺟ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.CancelEdit.Hint = "ﻑﺫﺎﺤﺼﻳﺮﺪﻳﺭﺎﮐ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.Edit.Hint = "ﺍﻩﺭﺍﻮﻳ ﺶﻳﺎﻤﻧ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.EndEdit.Hint = "ﻝﻭﺪﺟ ﺪﻴﻴﺋﺍ ﺖﻳﺖﺑ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.First.Hint = "ﻝﻭﺩﻭ ﻦﺘﺷﺮﮔ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.Last.Hint = "ﻪﻴﻗ ﻦﺘﺷﺮﮔ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.Next.Hint = "ﺰﻌﺑ ﻢﺳﻮﻄﻣ ﻪﻴﻗ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.NextPage.Hint = "ﻪﻘﺤﻠﻣ ﺩﺮﻓ ﻦﺧﺍﺮﭘ ﻪﺤﻔﺻ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.Prev.Hint = "ﻞﺒﻗ ﻢﺳﻮﻄﻣ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.PrevPage.Hint = "ﻞﺒﻗ ﺩﺮﻓ ﺶﻴﭘ ﻪﺤﻔﺻ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.Remove.Hint = "ﻑﺫﺎﺤﺻ"
        Me.grdResidenceRecords.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResidenceRecords.EmbeddedNavigator.TextStringFormat = "{0} ﺰﻳﺮﺑ ﺖﻌﻠﻏ {2} ﺰﻳﺭﺩﺭﺩ {1}"
        Me.grdResidenceRecords.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdResidenceRecords.Location = New System.Drawing.Point(3, 3)
        Me.grdResidenceRecords.MainView = Me.grdviewResidenceRecords
        Me.grdResidenceRecords.Name = "grdResidenceRecords"
        Me.grdResidenceRecords.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit6, Me.RepositoryItemImageComboBoxResidenceStatus})
        Me.grdResidenceRecords.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdResidenceRecords.Size = New System.Drawing.Size(857, 412)
        Me.grdResidenceRecords.TabIndex = 1
        Me.grdResidenceRecords.UseEmbeddedNavigator = True
        Me.grdResidenceRecords.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewResidenceRecords})
        '
        'grdviewResidenceRecords
        '
        Me.grdviewResidenceRecords.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPersonName, Me.colChangeDate, Me.GridColumn7, Me.colInsertDate, Me.GridColumn5, Me.GridColumn9, Me.colStatus, Me.colPersonCount})
        Me.grdviewResidenceRecords.GridControl = Me.grdResidenceRecords
        Me.grdviewResidenceRecords.Name = "grdviewResidenceRecords"
        Me.grdviewResidenceRecords.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewResidenceRecords.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewResidenceRecords.OptionsView.ShowGroupPanel = False
        Me.grdviewResidenceRecords.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colChangeDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn7, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colPersonName
        '
        Me.colPersonName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonName.Caption = "ﺍﺮﻛﺎﺳ"
        Me.colPersonName.FieldName = "PersonName"
        Me.colPersonName.Name = "colPersonName"
        Me.colPersonName.OptionsColumn.AllowEdit = False
        Me.colPersonName.OptionsColumn.AllowFocus = False
        Me.colPersonName.OptionsColumn.ReadOnly = True
        Me.colPersonName.Visible = True
        Me.colPersonName.VisibleIndex = 1
        '
        'colChangeDate
        '
        Me.colChangeDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colChangeDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colChangeDate.Caption = "ﺦﻳﺭﺎﺗ"
        Me.colChangeDate.ColumnEdit = Me.RepositoryItemTextEdit6
        Me.colChangeDate.FieldName = "ChangeDate"
        Me.colChangeDate.Name = "colChangeDate"
        Me.colChangeDate.Visible = True
        Me.colChangeDate.VisibleIndex = 0
        Me.colChangeDate.Width = 93
        '
        'RepositoryItemTextEdit6
        '
        Me.RepositoryItemTextEdit6.AutoHeight = False
        Me.RepositoryItemTextEdit6.Mask.EditMask = "0000-00-00"
        Me.RepositoryItemTextEdit6.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit6.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit6.Name = "RepositoryItemTextEdit6"
        '
        'GridColumn7
        '
        Me.GridColumn7.FieldName = "ID"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'colInsertDate
        '
        Me.colInsertDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colInsertDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colInsertDate.Caption = "ﺖﺒﺛﺖﺳﺭﺩ"
        Me.colInsertDate.FieldName = "InsertDate"
        Me.colInsertDate.Name = "colInsertDate"
        Me.colInsertDate.OptionsColumn.AllowEdit = False
        Me.colInsertDate.OptionsColumn.AllowFocus = False
        Me.colInsertDate.OptionsColumn.ReadOnly = True
        Me.colInsertDate.Visible = True
        Me.colInsertDate.VisibleIndex = 4
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "UnitWithPerson"
        Me.GridColumn5.FieldName = "UnitWithPerson"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "PersonUnitID"
        Me.GridColumn9.FieldName = "PersonUnitID"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'colStatus
        '
        Me.colStatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colStatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStatus.Caption = "ﺖﻴﻋﻮﺿ"
        Me.colStatus.ColumnEdit = Me.RepositoryItemImageComboBoxResidenceStatus
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        Me.colStatus.OptionsColumn.AllowFocus = False
        Me.colStatus.OptionsColumn.ReadOnly = True
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 2
        '
        'RepositoryItemImageComboBoxResidenceStatus
        '
        Me.RepositoryItemImageComboBoxResidenceStatus.AutoHeight = False
        Me.RepositoryItemImageComboBoxResidenceStatus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxResidenceStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ﮏﻳ", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ﻮﻓ", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ﺶﻴﭘ", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ﺶﻴﭘ", CType(4, Byte), -1)})
        Me.RepositoryItemImageComboBoxResidenceStatus.Name = "RepositoryItemImageComboBoxResidenceStatus"
        '
        'colPersonCount
        '
        Me.colPersonCount.Caption = "ﺮﻔﻨﻣ ﺩﺍﺩ"
        Me.colPersonCount.FieldName = "PersonCount"
        Me.colPersonCount.Name = "colPersonCount"
        Me.colPersonCount.OptionsColumn.AllowEdit = False
        Me.colPersonCount.OptionsColumn.AllowFocus = False
        Me.colPersonCount.OptionsColumn.ReadOnly = True
        Me.colPersonCount.Visible = True
        Me.colPersonCount.VisibleIndex = 3
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.btnDocumentsOwner)
        Me.XtraTabPage1.Controls.Add(Me.btnDeleteOwner)
        Me.XtraTabPage1.Controls.Add(Me.grdOwnerAssets)
        Me.XtraTabPage1.Controls.Add(Me.grdOwners)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(863, 463)
        Me.XtraTabPage1.Text = "ﮏﻛﺎﻣ"
        '
        'btnDocumentsOwner
        '
        Me.btnDocumentsOwner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocumentsOwner.Image = CType(resources.GetObject("btnDocumentsOwner.Image"), System.Drawing.Image)
        Me.btnDocumentsOwner.Location = New System.Drawing.Point(737, 268)
        Me.btnDocumentsOwner.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocumentsOwner.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocumentsOwner.Name = "btnDocumentsOwner"
        Me.btnDocumentsOwner.Size = New System.Drawing.Size(123, 36)
        Me.btnDocumentsOwner.TabIndex = 94
        Me.btnDocumentsOwner.Text = "ﻚﻨﻴﺗﺎﻋﻼﻃﺍﺎﺑ ﻚﻛﺎﻣ"
        Me.btnDocumentsOwner.ToolTip = "ﻚﻛﺎﻣ ﻊﺑﺎﺗ ﻚﻨﻴﺗﺎﻋﻼﻃﺍﺎﺑ"
        '
        'btnDeleteOwner
        '
        Me.btnDeleteOwner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteOwner.Image = CType(resources.GetObject("btnDeleteOwner.Image"), System.Drawing.Image)
        Me.btnDeleteOwner.Location = New System.Drawing.Point(3, 268)
        Me.btnDeleteOwner.Name = "btnDeleteOwner"
        Me.btnDeleteOwner.Size = New System.Drawing.Size(124, 36)
        Me.btnDeleteOwner.TabIndex = 36
        Me.btnDeleteOwner.Text = "ﮏﻛﺎﻣ ﻒﺬﺣ"
        '
        'grdOwnerAssets
        '
        Me.grdOwnerAssets.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdOwnerAssets.AppearanceCaption.Options.UseTextOptions = True
        Me.grdOwnerAssets.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdOwnerAssets.Controls.Add(Me.grdOwnerAsset)
        Me.grdOwnerAssets.Location = New System.Drawing.Point(3, 310)
        Me.grdOwnerAssets.Name = "grdOwnerAssets"
        Me.grdOwnerAssets.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdOwnerAssets.Size = New System.Drawing.Size(857, 142)
        Me.grdOwnerAssets.TabIndex = 4
        Me.grdOwnerAssets.Text = "ﮏﻛﺎﻣ ﺖﻴﺻﻮﺨﺷ ﻯﺎﻳﺍﺭﺎﻄﻌﺗ"
        '
        'grdOwnerAsset
        '
        Me.grdOwnerAsset.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.Append.Hint = "ﺪﻳﺎﻳ ﺭﺩ ﻲﻠﺻﺍ ﻝﻭﺪﺟ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.CancelEdit.Hint = "ﻑﺫﺎﺤﺼﻳﺮﺪﻳﺭﺎﮐ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.Edit.Hint = "ﺍﻩﺭﺍﻮﻳ ﺶﻳﺎﻤﻧ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.EndEdit.Hint = "ﻝﻭﺪﺟ ﺪﻴﻴﺋﺍ ﺖﻳﺖﺑ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.First.Hint = "ﻝﻭﺩﻭ ﻦﺘﺷﺮﮔ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.Last.Hint = "ﻪﻴﻗ ﻦﺘﺷﺮﮔ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.Next.Hint = "ﺰﻌﺑ ﻢﺳﻮﻄﻣ ﻪﻴﻗ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.NextPage.Hint = "ﻪﻘﺤﻠﻣ ﺩﺮﻓ ﻦﺧﺍﺮﭘ ﻪﺤﻔﺻ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.Prev.Hint = "ﻞﺒﻗ ﻢﺳﻮﻄﻣ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.PrevPage.Hint = "ﻞﺒﻗ ﺩﺮﻓ ﺶﻴﭘ ﻪﺤﻔﺻ"
        Me.grdOwnerAsset.EmbeddedNavigator.Buttons.Remove.Hint = "ﻑﺫﺎﺤﺻ"
        Me.grdOwnerAsset.EmbeddedNavigator.TextStringFormat = "{0} ﺰﻳﺮﺑ ﺖﻌﻠﻏ {2} ﺰﻳﺭﺩﺭﺩ {1}"
        Me.grdOwnerAsset.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdOwnerAsset.Location = New System.Drawing.Point(2, 20)
        Me.grdOwnerAsset.MainView = Me.GridView6
        Me.grdOwnerAsset.Name = "grdOwnerAsset"
        Me.grdOwnerAsset.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxOwnerAssetTypes})
        Me.grdOwnerAsset.Size = New System.Drawing.Size(853, 120)
        Me.grdOwnerAsset.TabIndex = 2
        Me.grdOwnerAsset.UseEmbeddedNavigator = True
        Me.grdOwnerAsset.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOwnerAssetTypeID, Me.colOwnerAssetNumber, Me.colOwnerAssetComment, Me.colOwnerAssetID, Me.colOwnerAssetPersonUnitID})
        Me.GridView6.GridControl = Me.grdOwnerAsset
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView6.OptionsView.EnableAppearanceOddRow = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'colOwnerAssetTypeID
        '
        Me.colOwnerAssetTypeID.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerAssetTypeID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerAssetTypeID.Caption = "ﻲﻳﺍﺭﺎﻄﻌﺗ ﻉﻮﻧ"
        Me.colOwnerAssetTypeID.ColumnEdit = Me.RepositoryItemImageComboBoxOwnerAssetTypes
        Me.colOwnerAssetTypeID.FieldName = "AssetTypeID"
        Me.colOwnerAssetTypeID.Name = "colOwnerAssetTypeID"
        Me.colOwnerAssetTypeID.Visible = True
        Me.colOwnerAssetTypeID.VisibleIndex = 0
        '
        'RepositoryItemImageComboBoxOwnerAssetTypes
        '
        Me.RepositoryItemImageComboBoxOwnerAssetTypes.AutoHeight = False
        Me.RepositoryItemImageComboBoxOwnerAssetTypes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxOwnerAssetTypes.Name = "RepositoryItemImageComboBoxOwnerAssetTypes"
        '
        'colOwnerAssetNumber
        '
        Me.colOwnerAssetNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerAssetNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerAssetNumber.Caption = "ﻲﻳﺍﺭﺎﻄﻌﺗ ﻪﻨﻴﻤﺷ"
        Me.colOwnerAssetNumber.FieldName = "AssetNumber"
        Me.colOwnerAssetNumber.Name = "colOwnerAssetNumber"
        Me.colOwnerAssetNumber.Visible = True
        Me.colOwnerAssetNumber.VisibleIndex = 1
        '
        'colOwnerAssetComment
        '
        Me.colOwnerAssetComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerAssetComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerAssetComment.Caption = "ﻪﺤﻴﺿﻮﺗ"
        Me.colOwnerAssetComment.FieldName = "Comment"
        Me.colOwnerAssetComment.Name = "colOwnerAssetComment"
        Me.colOwnerAssetComment.Visible = True
        Me.colOwnerAssetComment.VisibleIndex = 2
        '
        'colOwnerAssetID
        '
        Me.colOwnerAssetID.FieldName = "ID"
        Me.colOwnerAssetID.Name = "colOwnerAssetID"
        '
        'colOwnerAssetPersonUnitID
        '
        Me.colOwnerAssetPersonUnitID.FieldName = "PersonUnitID"
        Me.colOwnerAssetPersonUnitID.Name = "colOwnerAssetPersonUnitID"
        '
        'grdOwners
        '
        Me.grdOwners.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.grdOwners.EmbeddedNavigator.Buttons.Append.Hint = "ﺪﻳﺎﻳ ﺭﺩ ﻲﻠﺻﺍ ﻝﻭﺪﺟ"
        Me.grdOwners.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdOwners.EmbeddedNavigator.Buttons.CancelEdit.Hint = "ﻑﺫﺎﺤﺼﻳﺮﺪﻳﺭﺎﮐ"
        Me.grdOwners.EmbeddedNavigator.Buttons.Edit.Hint = "ﺍﻩﺭﺍﻮﻳ ﺶﻳﺎﻤﻧ"
        Me.grdOwners.EmbeddedNavigator.Buttons.EndEdit.Hint = "ﻝﻭﺪﺟ ﺪﻴﻴﺋﺍ ﺖﻳﺖﺑ"
        Me.grdOwners.EmbeddedNavigator.Buttons.First.Hint = "ﻝﻭﺩﻭ ﻦﺘﺷﺮﮔ"
        Me.grdOwners.EmbeddedNavigator.Buttons.Last.Hint = "ﻪﻴﻗ ﻦﺘﺷﺮﮔ"
        Me.grdOwners.EmbeddedNavigator.Buttons.Next.Hint = "ﺰﻌﺑ ﻢﺳﻮﻄﻣ ﻪﻴﻗ"
        Me.grdOwners.EmbeddedNavigator.Buttons.NextPage.Hint = "ﻪﻘﺤﻠﻣ ﺩﺮﻓ ﻦﺧﺍﺮﭘ ﻪﺤﻔﺻ"
        Me.grdOwners.EmbeddedNavigator.Buttons.Prev.Hint = "ﻞﺒﻗ ﻢﺳﻮﻄﻣ"
        Me.grdOwners.EmbeddedNavigator.Buttons.PrevPage.Hint = "ﻞﺒﻗ ﺩﺮﻓ ﺶﻴﭘ ﻪﺤﻔﺻ"
        Me.grdOwners.EmbeddedNavigator.Buttons.Remove.Hint = "ﻑﺫﺎﺤﺻ"
        Me.grdOwners.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdOwners.EmbeddedNavigator.TextStringFormat = "{0} ﺰﻳﺮﺑ ﺖﻌﻠﻏ {2} ﺰﻳﺭﺩﺭﺩ {1}"
        Me.grdOwners.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdOwners.Location = New System.Drawing.Point(3, 3)
        Me.grdOwners.MainView = Me.GridViewOwners
        Me.grdOwners.Name = "grdOwners"
        Me.grdOwners.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit5, Me.RepositoryItemSearchLookUpEditOwner})
        Me.grdOwners.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdOwners.Size = New System.Drawing.Size(857, 259)
        Me.grdOwners.TabIndex = 0
        Me.grdOwners.UseEmbeddedNavigator = True
        Me.grdOwners.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewOwners})
        '
        'GridViewOwners
        '
        Me.GridViewOwners.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOwnerName, Me.colOwnerUnitID, Me.colOwnerActive, Me.colOwnerCountPerson, Me.colOwnerEndDate, Me.colOwnerEntryDate, Me.colPersonUnitOwnerID, Me.colOwnerIsOwner, Me.colOwnerRealState})
        Me.GridViewOwners.GridControl = Me.grdOwners
        Me.GridViewOwners.Name = "GridViewOwners"
        Me.GridViewOwners.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewOwners.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewOwners.OptionsView.ShowGroupPanel = False
        Me.GridViewOwners.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colOwnerEntryDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colOwnerName
        '
        Me.colOwnerName.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerName.Caption = "ﮏﻛﺎﻣﻢﺴﺟ"
        Me.colOwnerName.ColumnEdit = Me.RepositoryItemSearchLookUpEditOwner
        Me.colOwnerName.FieldName = "UnitWithPerson"
        Me.colOwnerName.Name = "colOwnerName"
        Me.colOwnerName.OptionsColumn.AllowEdit = False
        Me.colOwnerName.Visible = True
        Me.colOwnerName.VisibleIndex = 1
        Me.colOwnerName.Width = 116
        '
        'RepositoryItemSearchLookUpEditOwner
        '
        Me.RepositoryItemSearchLookUpEditOwner.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditOwner.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditOwner.DisplayMember = "Value"
        Me.RepositoryItemSearchLookUpEditOwner.Name = "RepositoryItemSearchLookUpEditOwner"
        Me.RepositoryItemSearchLookUpEditOwner.ValueMember = "UnitWithPerson"
        Me.RepositoryItemSearchLookUpEditOwner.View = Me.RepositoryItemSearchLookUpEdit1View
        '
        'RepositoryItemSearchLookUpEdit1View
        '
        Me.RepositoryItemSearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemSearchLookUpEdit1View.Name = "RepositoryItemSearchLookUpEdit1View"
        Me.RepositoryItemSearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemSearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'colOwnerUnitID
        '
        Me.colOwnerUnitID.AppearanceCell.Options.UseTextOptions = True
        Me.colOwnerUnitID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOwnerUnitID.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerUnitID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerUnitID.Caption = "ﮏﻛﺎﻣ"
        Me.colOwnerUnitID.FieldName = "UnitID"
        Me.colOwnerUnitID.MaxWidth = 50
        Me.colOwnerUnitID.MinWidth = 50
        Me.colOwnerUnitID.Name = "colOwnerUnitID"
        Me.colOwnerUnitID.OptionsColumn.AllowEdit = False
        Me.colOwnerUnitID.OptionsColumn.AllowFocus = False
        Me.colOwnerUnitID.OptionsColumn.ReadOnly = True
        Me.colOwnerUnitID.Width = 50
        '
        'colOwnerActive
        '
        Me.colOwnerActive.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerActive.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerActive.Caption = "ﺎﻳﺍ ﺎﺘﻓﺍﺭﺩ"
        Me.colOwnerActive.FieldName = "IsActive"
        Me.colOwnerActive.Name = "colOwnerActive"
        Me.colOwnerActive.OptionsColumn.AllowEdit = False
        Me.colOwnerActive.OptionsColumn.AllowFocus = False
        Me.colOwnerActive.OptionsColumn.ReadOnly = True
        Me.colOwnerActive.Visible = True
        Me.colOwnerActive.VisibleIndex = 5
        Me.colOwnerActive.Width = 116
        '
        'colOwnerCountPerson
        '
        Me.colOwnerCountPerson.AppearanceCell.Options.UseTextOptions = True
        Me.colOwnerCountPerson.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerCountPerson.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerCountPerson.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerCountPerson.Caption = "ﺮﻔﻨﻣ ﺩﺍﺩ"
        Me.colOwnerCountPerson.ColumnEdit = Me.RepositoryItemTextEdit5
        Me.colOwnerCountPerson.FieldName = "PersonCount"
        Me.colOwnerCountPerson.Name = "colOwnerCountPerson"
        Me.colOwnerCountPerson.OptionsColumn.AllowEdit = False
        Me.colOwnerCountPerson.OptionsColumn.AllowFocus = False
        Me.colOwnerCountPerson.OptionsColumn.ReadOnly = True
        Me.colOwnerCountPerson.Visible = True
        Me.colOwnerCountPerson.VisibleIndex = 2
        Me.colOwnerCountPerson.Width = 131
        '
        'RepositoryItemTextEdit5
        '
        Me.RepositoryItemTextEdit5.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemTextEdit5.AutoHeight = False
        Me.RepositoryItemTextEdit5.Mask.EditMask = "[0-9]*"
        Me.RepositoryItemTextEdit5.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit5.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit5.Mask.ShowPlaceHolders = False
        Me.RepositoryItemTextEdit5.Name = "RepositoryItemTextEdit5"
        Me.RepositoryItemTextEdit5.NullValuePrompt = "ﺮﻔﻨﻣ ﺩﺍﺩ"
        Me.RepositoryItemTextEdit5.NullValuePromptShowForEmptyValue = True
        '
        'colOwnerEndDate
        '
        Me.colOwnerEndDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerEndDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerEndDate.Caption = "ﺎﻳﺎﭘ ﺦﻳﺭﺎﺗ"
        Me.colOwnerEndDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colOwnerEndDate.FieldName = "EndDate"
        Me.colOwnerEndDate.Name = "colOwnerEndDate"
        Me.colOwnerEndDate.Visible = True
        Me.colOwnerEndDate.VisibleIndex = 4
        Me.colOwnerEndDate.Width = 135
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "0000-00-00"
        Me.RepositoryItemTextEdit1.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colOwnerEntryDate
        '
        Me.colOwnerEntryDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerEntryDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerEntryDate.Caption = "ﺩﻭﺭﻭﺩ ﺪﻤﺗﺭﻮﺗﺍ ﺦﻳﺭﺎﺗ"
        Me.colOwnerEntryDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colOwnerEntryDate.FieldName = "EntryDate"
        Me.colOwnerEntryDate.Name = "colOwnerEntryDate"
        Me.colOwnerEntryDate.Visible = True
        Me.colOwnerEntryDate.VisibleIndex = 3
        Me.colOwnerEntryDate.Width = 143
        '
        'colPersonUnitOwnerID
        '
        Me.colPersonUnitOwnerID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonUnitOwnerID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonUnitOwnerID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonUnitOwnerID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonUnitOwnerID.Caption = "ﻒﻳﺮﻌﺗ ﻩﺭﺎﻤﺷ"
        Me.colPersonUnitOwnerID.FieldName = "ID"
        Me.colPersonUnitOwnerID.MaxWidth = 50
        Me.colPersonUnitOwnerID.MinWidth = 50
        Me.colPersonUnitOwnerID.Name = "colPersonUnitOwnerID"
        Me.colPersonUnitOwnerID.OptionsColumn.AllowEdit = False
        Me.colPersonUnitOwnerID.OptionsColumn.AllowFocus = False
        Me.colPersonUnitOwnerID.OptionsColumn.ReadOnly = True
        Me.colPersonUnitOwnerID.Visible = True
        Me.colPersonUnitOwnerID.VisibleIndex = 0
        Me.colPersonUnitOwnerID.Width = 50
        '
        'colOwnerIsOwner
        '
        Me.colOwnerIsOwner.AppearanceCell.Options.UseTextOptions = True
        Me.colOwnerIsOwner.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colOwnerIsOwner.FieldName = "IsOwner"
        Me.colOwnerIsOwner.Name = "colOwnerIsOwner"
        '
        'colOwnerRealState
        '
        Me.colOwnerRealState.AppearanceHeader.Options.UseTextOptions = True
        Me.colOwnerRealState.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOwnerRealState.Caption = "ﮏﻛﺎﻣ ﻪﻌﻃﺍﻮﺿﻭ ﻲﻴﺳﺍﺩ ﺋﺍﺮﺟﺎﻣ"
        Me.colOwnerRealState.FieldName = "OwnerRealState"
        Me.colOwnerRealState.Name = "colOwnerRealState"
        Me.colOwnerRealState.Visible = True
        Me.colOwnerRealState.VisibleIndex = 6
        Me.colOwnerRealState.Width = 122
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnDocumentsTenant)
        Me.XtraTabPage2.Controls.Add(Me.btnDeleteTenant)
        Me.XtraTabPage2.Controls.Add(Me.grpTenantAsset)
        Me.XtraTabPage2.Controls.Add(Me.grdTenants)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(863, 463)
        Me.XtraTabPage2.Text = "ﮓﻨﮐﺎﺳ"
        '
        'btnDocumentsTenant
        '
        Me.btnDocumentsTenant.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDocumentsTenant.Image = CType(resources.GetObject("btnDocumentsTenant.Image"), System.Drawing.Image)
        Me.btnDocumentsTenant.Location = New System.Drawing.Point(737, 268)
        Me.btnDocumentsTenant.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocumentsTenant.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocumentsTenant.Name = "btnDocumentsTenant"
        Me.btnDocumentsTenant.Size = New System.Drawing.Size(123, 36)
        Me.btnDocumentsTenant.TabIndex = 95
        Me.btnDocumentsTenant.Text = "ﻚﻨﻴﺗﺎﻋﻼﻃﺍﺎﺑ ﻦﻛﺎﺳ"
        Me.btnDocumentsTenant.ToolTip = "ﻦﻛﺎﺳ ﻊﺑﺎﺗ ﻚﻨﻴﺗﺎﻋﻼﻃﺍﺎﺑ"
        '
        'btnDeleteTenant
        '
        Me.btnDeleteTenant.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteTenant.Image = CType(resources.GetObject("btnDeleteTenant.Image"), System.Drawing.Image)
        Me.btnDeleteTenant.Location = New System.Drawing.Point(3, 268)
        Me.btnDeleteTenant.Name = "btnDeleteTenant"
        Me.btnDeleteTenant.Size = New System.Drawing.Size(124, 36)
        Me.btnDeleteTenant.TabIndex = 37
        Me.btnDeleteTenant.Text = "ﺎﻨﻛﺎﺳ ﻒﺬﺣ"
        '
        'grpTenantAsset
        '
        Me.grpTenantAsset.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTenantAsset.AppearanceCaption.Options.UseTextOptions = True
        Me.grpTenantAsset.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grpTenantAsset.Controls.Add(Me.grdTenantAssets)
        Me.grpTenantAsset.Enabled = False
        Me.grpTenantAsset.Location = New System.Drawing.Point(3, 310)
        Me.grpTenantAsset.Name = "grpTenantAsset"
        Me.grpTenantAsset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grpTenantAsset.Size = New System.Drawing.Size(857, 142)
        Me.grpTenantAsset.TabIndex = 3
        Me.grpTenantAsset.Text = "ﻦﻛﺎﺳ ﺖﻴﺻﻮﺨﺷ ﻯﺎﻳﺍﺭﺎﻄﻌﺗ"
        '
        'grdTenantAssets
        '
        Me.grdTenantAssets.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.Append.Hint = "ﺪﻳﺎﻳ ﺭﺩ ﻲﻠﺻﺍ ﻝﻭﺪﺟ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.CancelEdit.Hint = "ﻑﺫﺎﺤﺼﻳﺮﺪﻳﺭﺎﮐ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.Edit.Hint = "ﺍﻩﺭﺍﻮﻳ ﺶﻳﺎﻤﻧ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.EndEdit.Hint = "ﻝﻭﺪﺟ ﺪﻴﻴﺋﺍ ﺖﻳﺖﺑ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.First.Hint = "ﻝﻭﺩﻭ ﻦﺘﺷﺮﮔ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.Last.Hint = "ﻪﻴﻗ ﻦﺘﺷﺮﮔ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.Next.Hint = "ﺰﻌﺑ ﻢﺳﻮﻄﻣ ﻪﻴﻗ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.NextPage.Hint = "ﻪﻘﺤﻠﻣ ﺩﺮﻓ ﻦﺧﺍﺮﭘ ﻪﺤﻔﺻ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.Prev.Hint = "ﻞﺒﻗ ﻢﺳﻮﻄﻣ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.PrevPage.Hint = "ﻞﺒﻗ ﺩﺮﻓ ﺶﻴﭘ ﻪﺤﻔﺻ"
        Me.grdTenantAssets.EmbeddedNavigator.Buttons.Remove.Hint = "ﻑﺫﺎﺤﺻ"
        Me.grdTenantAssets.EmbeddedNavigator.TextStringFormat = "{0} ﺰﻳﺮﺑ ﺖﻌﻠﻏ {2} ﺰﻳﺭﺩﺭﺩ {1}"
        Me.grdTenantAssets.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdTenantAssets.Location = New System.Drawing.Point(2, 20)
        Me.grdTenantAssets.MainView = Me.GridView5
        Me.grdTenantAssets.Name = "grdTenantAssets"
        Me.grdTenantAssets.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxTenantAssetTypes})
        Me.grdTenantAssets.Size = New System.Drawing.Size(853, 120)
        Me.grdTenantAssets.TabIndex = 2
        Me.grdTenantAssets.UseEmbeddedNavigator = True
        Me.grdTenantAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTenantAssetTypeID, Me.colTenantAssetNumber, Me.colTenantAssetComment, Me.colTenantAssetID, Me.colTenantAssetPersonUnitID})
        Me.GridView5.GridControl = Me.grdTenantAssets
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView5.OptionsView.EnableAppearanceOddRow = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colTenantAssetTypeID
        '
        Me.colTenantAssetTypeID.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantAssetTypeID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantAssetTypeID.Caption = "ﻲﻳﺍﺭﺎﻄﻌﺗ ﻉﻮﻧ"
        Me.colTenantAssetTypeID.ColumnEdit = Me.RepositoryItemImageComboBoxTenantAssetTypes
        Me.colTenantAssetTypeID.FieldName = "AssetTypeID"
        Me.colTenantAssetTypeID.Name = "colTenantAssetTypeID"
        Me.colTenantAssetTypeID.Visible = True
        Me.colTenantAssetTypeID.VisibleIndex = 0
        '
        'RepositoryItemImageComboBoxTenantAssetTypes
        '
        Me.RepositoryItemImageComboBoxTenantAssetTypes.AutoHeight = False
        Me.RepositoryItemImageComboBoxTenantAssetTypes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxTenantAssetTypes.Name = "RepositoryItemImageComboBoxTenantAssetTypes"
        '
        'colTenantAssetNumber
        '
        Me.colTenantAssetNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantAssetNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantAssetNumber.Caption = "ﻲﻳﺍﺭﺎﻄﻌﺗ ﻪﻨﻴﻤﺷ"
        Me.colTenantAssetNumber.FieldName = "AssetNumber"
        Me.colTenantAssetNumber.Name = "colTenantAssetNumber"
        Me.colTenantAssetNumber.Visible = True
        Me.colTenantAssetNumber.VisibleIndex = 1
        '
        'colTenantAssetComment
        '
        Me.colTenantAssetComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantAssetComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantAssetComment.Caption = "ﻪﺤﻴﺿﻮﺗ"
        Me.colTenantAssetComment.FieldName = "Comment"
        Me.colTenantAssetComment.Name = "colTenantAssetComment"
        Me.colTenantAssetComment.Visible = True
        Me.colTenantAssetComment.VisibleIndex = 2
        '
        'colTenantAssetID
        '
        Me.colTenantAssetID.FieldName = "ID"
        Me.colTenantAssetID.Name = "colTenantAssetID"
        '
        'colTenantAssetPersonUnitID
        '
        Me.colTenantAssetPersonUnitID.FieldName = "PersonUnitID"
        Me.colTenantAssetPersonUnitID.Name = "colTenantAssetPersonUnitID"
        '
        'grdTenants
        '
        Me.grdTenants.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.grdTenants.EmbeddedNavigator.Buttons.Append.Hint = "ﺪﻳﺎﻳ ﺭﺩ ﻲﻠﺻﺍ ﻝﻭﺪﺟ"
        Me.grdTenants.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdTenants.EmbeddedNavigator.Buttons.CancelEdit.Hint = "ﻑﺫﺎﺤﺼﻳﺮﺪﻳﺭﺎﮐ"
        Me.grdTenants.EmbeddedNavigator.Buttons.Edit.Hint = "ﺍﻩﺭﺍﻮﻳ ﺶﻳﺎﻤﻧ"
        Me.grdTenants.EmbeddedNavigator.Buttons.EndEdit.Hint = "ﻝﻭﺪﺟ ﺪﻴﻴﺋﺍ ﺖﻳﺖﺑ"
        Me.grdTenants.EmbeddedNavigator.Buttons.First.Hint = "ﻝﻭﺩﻭ ﻦﺘﺷﺮﮔ"
        Me.grdTenants.EmbeddedNavigator.Buttons.Last.Hint = "ﻪﻴﻗ ﻦﺘﺷﺮﮔ"
        Me.grdTenants.EmbeddedNavigator.Buttons.Next.Hint = "ﺰﻌﺑ ﻢﺳﻮﻄﻣ ﻪﻴﻗ"
        Me.grdTenants.EmbeddedNavigator.Buttons.NextPage.Hint = "ﻪﻘﺤﻠﻣ ﺩﺮﻓ ﻦﺧﺍﺮﭘ ﻪﺤﻔﺻ"
        Me.grdTenants.EmbeddedNavigator.Buttons.Prev.Hint = "ﻞﺒﻗ ﻢﺳﻮﻄﻣ"
        Me.grdTenants.EmbeddedNavigator.Buttons.PrevPage.Hint = "ﻞﺒﻗ ﺩﺮﻓ ﺶﻴﭘ ﻪﺤﻔﺻ"
        Me.grdTenants.EmbeddedNavigator.Buttons.Remove.Hint = "ﻑﺫﺎﺤﺻ"
        Me.grdTenants.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdTenants.EmbeddedNavigator.TextStringFormat = "{0} ﺰﻳﺮﺑ ﺖﻌﻠﻏ {2} ﺰﻳﺭﺩﺭﺩ {1}"
        Me.grdTenants.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdTenants.Location = New System.Drawing.Point(3, 3)
        Me.grdTenants.MainView = Me.GridViewTenants
        Me.grdTenants.Name = "grdTenants"
        Me.grdTenants.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit2, Me.RepositoryItemSearchLookUpEditPersons, Me.RepositoryItemImageComboBoxOwners, Me.RepositoryItemTextEdit3})
        Me.grdTenants.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdTenants.Size = New System.Drawing.Size(857, 259)
        Me.grdTenants.TabIndex = 1
        Me.grdTenants.UseEmbeddedNavigator = True
        Me.grdTenants.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewTenants})
        '
        'GridViewTenants
        '
        Me.GridViewTenants.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTenantID, Me.colTenantUnitID, Me.colTenantActive, Me.colTenantPersonsCount, Me.colTenantEndDate, Me.colTenantEntryDate, Me.colTenantIsOwner, Me.colTenantOwnerID, Me.colTenantRealState, Me.colPersonUnitTenantID})
        Me.GridViewTenants.GridControl = Me.grdTenants
        Me.GridViewTenants.Name = "GridViewTenants"
        Me.GridViewTenants.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewTenants.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewTenants.OptionsView.ShowGroupPanel = False
        Me.GridViewTenants.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colTenantEntryDate, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colTenantID
        '
        Me.colTenantID.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantID.Caption = "ﺐﺣﺎﺻﻢﺴﺟ"
        Me.colTenantID.ColumnEdit = Me.RepositoryItemSearchLookUpEditPersons
        Me.colTenantID.FieldName = "UnitWithPerson"
        Me.colTenantID.Name = "colTenantID"
        Me.colTenantID.OptionsColumn.AllowEdit = False
        Me.colTenantID.Visible = True
        Me.colTenantID.VisibleIndex = 1
        Me.colTenantID.Width = 105
        '
        'RepositoryItemSearchLookUpEditPersons
        '
        Me.RepositoryItemSearchLookUpEditPersons.AutoHeight = False
        Me.RepositoryItemSearchLookUpEditPersons.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemSearchLookUpEditPersons.DisplayMember = "Value"
        Me.RepositoryItemSearchLookUpEditPersons.Name = "RepositoryItemSearchLookUpEditPersons"
        Me.RepositoryItemSearchLookUpEditPersons.ValueMember = "UnitWithPerson"
        Me.RepositoryItemSearchLookUpEditPersons.View = Me.GridView1
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colTenantUnitID
        '
        Me.colTenantUnitID.Caption = "ﮏﻛﺎﻣ"
        Me.colTenantUnitID.FieldName = "UnitID"
        Me.colTenantUnitID.Name = "colTenantUnitID"
        '
        'colTenantActive
        '
        Me.colTenantActive.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantActive.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantActive.Caption = "ﺎﻳﺍ ﺎﺘﻓﺍﺭﺩ"
        Me.colTenantActive.FieldName = "IsActive"
        Me.colTenantActive.Name = "colTenantActive"
        Me.colTenantActive.OptionsColumn.AllowEdit = False
        Me.colTenantActive.OptionsColumn.AllowFocus = False
        Me.colTenantActive.OptionsColumn.ReadOnly = True
        Me.colTenantActive.Visible = True
        Me.colTenantActive.VisibleIndex = 6
        Me.colTenantActive.Width = 97
        '
        'colTenantPersonsCount
        '
        Me.colTenantPersonsCount.AppearanceCell.Options.UseTextOptions = True
        Me.colTenantPersonsCount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantPersonsCount.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantPersonsCount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantPersonsCount.Caption = "ﺮﻔﻨﻣ ﺩﺍﺩ"
        Me.colTenantPersonsCount.ColumnEdit = Me.RepositoryItemTextEdit3
        Me.colTenantPersonsCount.FieldName = "PersonCount"
        Me.colTenantPersonsCount.Name = "colTenantPersonsCount"
        Me.colTenantPersonsCount.OptionsColumn.AllowEdit = False
        Me.colTenantPersonsCount.OptionsColumn.AllowFocus = False
        Me.colTenantPersonsCount.OptionsColumn.ReadOnly = True
        Me.colTenantPersonsCount.Visible = True
        Me.colTenantPersonsCount.VisibleIndex = 2
        Me.colTenantPersonsCount.Width = 110
        '
        'RepositoryItemTextEdit3
        '
        Me.RepositoryItemTextEdit3.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemTextEdit3.AutoHeight = False
        Me.RepositoryItemTextEdit3.Mask.EditMask = "[0-9]*"
        Me.RepositoryItemTextEdit3.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit3.Name = "RepositoryItemTextEdit3"
        Me.RepositoryItemTextEdit3.NullValuePrompt = "ﺮﻔﻨﻣ ﺩﺍﺩ"
        Me.RepositoryItemTextEdit3.NullValuePromptShowForEmptyValue = True
        '
        'colTenantEndDate
        '
        Me.colTenantEndDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantEndDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantEndDate.Caption = "ﺎﻳﺎﭘ ﺦﻳﺭﺎﺗ"
        Me.colTenantEndDate.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colTenantEndDate.FieldName = "EndDate"
        Me.colTenantEndDate.Name = "colTenantEndDate"
        Me.colTenantEndDate.Visible = True
        Me.colTenantEndDate.VisibleIndex = 4
        Me.colTenantEndDate.Width = 114
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Mask.EditMask = "0000-00-00"
        Me.RepositoryItemTextEdit2.Mask.IgnoreMaskBlank = False
        Me.RepositoryItemTextEdit2.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'colTenantEntryDate
        '
        Me.colTenantEntryDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantEntryDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantEntryDate.Caption = "ﺩﻭﺭﻭﺩ ﺦﻳﺭﺎﺗ"
        Me.colTenantEntryDate.ColumnEdit = Me.RepositoryItemTextEdit2
        Me.colTenantEntryDate.FieldName = "EntryDate"
        Me.colTenantEntryDate.Name = "colTenantEntryDate"
        Me.colTenantEntryDate.Visible = True
        Me.colTenantEntryDate.VisibleIndex = 3
        Me.colTenantEntryDate.Width = 120
        '
        'colTenantIsOwner
        '
        Me.colTenantIsOwner.FieldName = "IsOwner"
        Me.colTenantIsOwner.Name = "colTenantIsOwner"
        '
        'colTenantOwnerID
        '
        Me.colTenantOwnerID.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantOwnerID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantOwnerID.Caption = "ﮏﻛﺎﻣﻢﺴﺟ"
        Me.colTenantOwnerID.ColumnEdit = Me.RepositoryItemImageComboBoxOwners
        Me.colTenantOwnerID.FieldName = "OwnerName"
        Me.colTenantOwnerID.Name = "colTenantOwnerID"
        Me.colTenantOwnerID.Visible = True
        Me.colTenantOwnerID.VisibleIndex = 5
        Me.colTenantOwnerID.Width = 97
        '
        'RepositoryItemImageComboBoxOwners
        '
        Me.RepositoryItemImageComboBoxOwners.AutoHeight = False
        Me.RepositoryItemImageComboBoxOwners.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxOwners.Name = "RepositoryItemImageComboBoxOwners"
        '
        'colTenantRealState
        '
        Me.colTenantRealState.AppearanceHeader.Options.UseTextOptions = True
        Me.colTenantRealState.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTenantRealState.Caption = "ﮏﻛﺎﻣ ﻪﻌﻃﺍﻮﺿﻭ ﻲﻴﺳﺍﺩ ﺋﺍﺮﺟﺎﻣ"
        Me.colTenantRealState.FieldName = "OwnerRealState"
        Me.colTenantRealState.Name = "colTenantRealState"
        Me.colTenantRealState.Visible = True
        Me.colTenantRealState.VisibleIndex = 7
        Me.colTenantRealState.Width = 97
        '
        'colPersonUnitTenantID
        '
        Me.colPersonUnitTenantID.AppearanceCell.Options.UseTextOptions = True
        Me.colPersonUnitTenantID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonUnitTenantID.AppearanceHeader.Options.UseTextOptions = True
        Me.colPersonUnitTenantID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPersonUnitTenantID.Caption = "ﻒﻳﺮﻌﺗ ﻩﺭﺎﻤﺷ"
        Me.colPersonUnitTenantID.FieldName = "ID"
        Me.colPersonUnitTenantID.MaxWidth = 50
        Me.colPersonUnitTenantID.MinWidth = 50
        Me.colPersonUnitTenantID.Name = "colPersonUnitTenantID"
        Me.colPersonUnitTenantID.OptionsColumn.AllowEdit = False
        Me.colPersonUnitTenantID.OptionsColumn.AllowFocus = False
        Me.colPersonUnitTenantID.OptionsColumn.ReadOnly = True
        Me.colPersonUnitTenantID.Visible = True
        Me.colPersonUnitTenantID.VisibleIndex = 0
        Me.colPersonUnitTenantID.Width = 50
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.grdUnitAsset)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(863, 463)
        Me.XtraTabPage3.Text = "ﻑﺭﺎﻇ"
        '
        'grdUnitAsset
        '
        Me.grdUnitAsset.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.Append.Hint = "ﺪﻳﺎﻳ ﺭﺩ ﻲﻠﺻﺍ ﻝﻭﺪﺟ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.CancelEdit.Hint = "ﻑﺫﺎﺤﺼﻳﺮﺪﻳﺭﺎﮐ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.Edit.Hint = "ﺍﻩﺭﺍﻮﻳ ﺶﻳﺎﻤﻧ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.EndEdit.Hint = "ﻝﻭﺪﺟ ﺪﻴﻴﺋﺍ ﺖﻳﺖﺑ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.First.Hint = "ﻝﻭﺩﻭ ﻦﺘﺷﺮﮔ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.Last.Hint = "ﻪﻴﻗ ﻦﺘﺷﺮﮔ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.Next.Hint = "ﺰﻌﺑ ﻢﺳﻮﻄﻣ ﻪﻴﻗ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.NextPage.Hint = "ﻪﻘﺤﻠﻣ ﺩﺮﻓ ﻦﺧﺍﺮﭘ ﻪﺤﻔﺻ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.Prev.Hint = "ﻞﺒﻗ ﻢﺳﻮﻄﻣ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.PrevPage.Hint = "ﻞﺒﻗ ﺩﺮﻓ ﺶﻴﭘ ﻪﺤﻔﺻ"
        Me.grdUnitAsset.EmbeddedNavigator.Buttons.Remove.Hint = "ﻑﺫﺎﺤﺻ"
        Me.grdUnitAsset.EmbeddedNavigator.TextStringFormat = "{0} ﺰﻳﺮﺑ ﺖﻌﻠﻏ {2} ﺰﻳﺭﺩﺭﺩ {1}"
        Me.grdUnitAsset.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdUnitAsset.Location = New System.Drawing.Point(0, 0)
        Me.grdUnitAsset.MainView = Me.GridViewUnitAssets
        Me.grdUnitAsset.Name = "grdUnitAsset"
        Me.grdUnitAsset.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxUnitAssetTypes})
        Me.grdUnitAsset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdUnitAsset.Size = New System.Drawing.Size(863, 463)
        Me.grdUnitAsset.TabIndex = 1
        Me.grdUnitAsset.UseEmbeddedNavigator = True
        Me.grdUnitAsset.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUnitAssets})
        '
        'GridViewUnitAssets
        '
        Me.GridViewUnitAssets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitAssetTypeID, Me.colUnitAssetNumber, Me.colUnitAssetComment, Me.colUnitAssetAmount, Me.colUnitAssetUnitID, Me.colUnitAssetID})
        Me.GridViewUnitAssets.GridControl = Me.grdUnitAsset
        Me.GridViewUnitAssets.Name = "GridViewUnitAssets"
        Me.GridViewUnitAssets.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewUnitAssets.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewUnitAssets.OptionsView.ShowGroupPanel = False
        '
        'colUnitAssetTypeID
        '
        Me.colUnitAssetTypeID.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitAssetTypeID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitAssetTypeID.Caption = "ﻲﻳﺍﺭﺎﻄﻌﺗ ﻉﻮﻧ"
        Me.colUnitAssetTypeID.ColumnEdit = Me.RepositoryItemImageComboBoxUnitAssetTypes
        Me.colUnitAssetTypeID.FieldName = "AssetTypeID"
        Me.colUnitAssetTypeID.Name = "colUnitAssetTypeID"
        Me.colUnitAssetTypeID.Visible = True
        Me.colUnitAssetTypeID.VisibleIndex = 0
        '
        'RepositoryItemImageComboBoxUnitAssetTypes
        '
        Me.RepositoryItemImageComboBoxUnitAssetTypes.AutoHeight = False
        Me.RepositoryItemImageComboBoxUnitAssetTypes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxUnitAssetTypes.Name = "RepositoryItemImageComboBoxUnitAssetTypes"
        '
        'colUnitAssetNumber
        '
        Me.colUnitAssetNumber.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitAssetNumber.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitAssetNumber.Caption = "ﻲﻳﺍﺭﺎﻄﻌﺗ ﻪﻨﻴﻤﺷ"
        Me.colUnitAssetNumber.FieldName = "AssetNumber"
        Me.colUnitAssetNumber.Name = "colUnitAssetNumber"
        Me.colUnitAssetNumber.Visible = True
        Me.colUnitAssetNumber.VisibleIndex = 1
        '
        'colUnitAssetComment
        '
        Me.colUnitAssetComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitAssetComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitAssetComment.Caption = "ﻪﺤﻴﺿﻮﺗ"
        Me.colUnitAssetComment.FieldName = "Comment"
        Me.colUnitAssetComment.Name = "colUnitAssetComment"
        Me.colUnitAssetComment.Visible = True
        Me.colUnitAssetComment.VisibleIndex = 3
        '
        'colUnitAssetAmount
        '
        Me.colUnitAssetAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitAssetAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitAssetAmount.Caption = "ﺎﺟﺎﻔﻣ ﻪﺧﺎﺴﻴﻣ"
        Me.colUnitAssetAmount.FieldName = "PrimaryAmount"
        Me.colUnitAssetAmount.Name = "colUnitAssetAmount"
        Me.colUnitAssetAmount.Visible = True
        Me.colUnitAssetAmount.VisibleIndex = 2
        '
        'colUnitAssetUnitID
        '
        Me.colUnitAssetUnitID.FieldName = "UnitID"
        Me.colUnitAssetUnitID.Name = "colUnitAssetUnitID"
        '
        'colUnitAssetID
        '
        Me.colUnitAssetID.FieldName = "ID"
        Me.colUnitAssetID.Name = "colUnitAssetID"
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl2)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(177, 531)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(189, 40)
        Me.FlyoutPanel1.TabIndex = 93
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(189, 40)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "ﺮﻴﻴﻐﺗ ﻦﺸيﻮﺨﺗ ﻞﻴﻟﺩ ﻪﺑ ﺖﻋﻼﻃﺍ ﺚﺑ ﺝﺭﺎﺧ ﻢﻴﻤﺻ ﺮﻳﺎﺳﺩﺭ"
        '
        'chkAutoSaveChanges
        '
        Me.chkAutoSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoSaveChanges.EditValue = True
        Me.chkAutoSaveChanges.Location = New System.Drawing.Point(563, 537)
        Me.chkAutoSaveChanges.Name = "chkAutoSaveChanges"
        Me.chkAutoSaveChanges.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAutoSaveChanges.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAutoSaveChanges.Properties.Caption = "ﺎﺨﻳﺭﺎﺗ ﻪﺑ ﮎﻼﭙﻋﺍ ﺮﻴﻴﻐﺗ ﻼﻴﻟﺩ"
        Me.chkAutoSaveChanges.Size = New System.Drawing.Size(180, 19)
        Me.chkAutoSaveChanges.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(815, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl1.TabIndex = 34
        Me.LabelControl1.Text = "ﮏﻛﺎﻣ"
        '
        'UnitSelector1
        '
        Me.UnitSelector1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UnitSelector1.CanClear = False
        Me.UnitSelector1.EditValue = 0
        Me.UnitSelector1.Location = New System.Drawing.Point(577, 3)
        Me.UnitSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.UnitSelector1.Name = "UnitSelector1"
        Me.UnitSelector1.ReadOnly = True
        Me.UnitSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UnitSelector1.Size = New System.Drawing.Size(232, 28)
        Me.UnitSelector1.TabIndex = 35
        '
        'mngUnitInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(884, 573)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.UnitSelector1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.chkAutoSaveChanges)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(792, 576)
        Me.Name = "mngUnitInfo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ﺖﺤيﺪﺻ"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.grdResidenceRecords, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewResidenceRecords, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxResidenceStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.grdOwnerAssets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grdOwnerAssets.ResumeLayout(False)
        CType(Me.grdOwnerAsset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxOwnerAssetTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdOwners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewOwners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditOwner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.grpTenantAsset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTenantAsset.ResumeLayout(False)
        CType(Me.grdTenantAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxTenantAssetTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTenants, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTenants, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSearchLookUpEditPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxOwners, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.grdUnitAsset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUnitAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxUnitAssetTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.chkAutoSaveChanges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
