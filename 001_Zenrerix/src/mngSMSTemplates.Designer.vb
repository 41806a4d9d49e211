<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class mngSMSTemplates
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngSMSTemplates))
        Dim ConditionValidationRule1 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule2 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim ConditionValidationRule3 As DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule = New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnGetForPattern = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTemplatesSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTemplateTitle = New DevExpress.XtraEditors.TextEdit()
        Me.cmbMessageType = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.memoSMSTemplate = New DevExpress.XtraEditors.MemoEdit()
        Me.cmbKeywords = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.grdTemplates = New DevExpress.XtraGrid.GridControl()
        Me.grdviewTemplates = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMessageTypeId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxMessageType = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.coltitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMessageText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.colPatternCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnInsert = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMessageTypesSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grdMessageTypes = New DevExpress.XtraGrid.GridControl()
        Me.GridViewMessageTypes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtTemplateTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMessageType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoSMSTemplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKeywords.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTemplates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewTemplates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxMessageType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMessageTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewMessageTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(5, 514)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(92, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "انصراف"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.btnGetForPattern)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnTemplatesSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.txtTemplateTitle)
        Me.LayoutControl1.Controls.Add(Me.cmbMessageType)
        Me.LayoutControl1.Controls.Add(Me.memoSMSTemplate)
        Me.LayoutControl1.Controls.Add(Me.cmbKeywords)
        Me.LayoutControl1.Controls.Add(Me.grdTemplates)
        Me.LayoutControl1.Controls.Add(Me.btnInsert)
        Me.LayoutControl1.Controls.Add(Me.btnMessageTypesSaveChanges)
        Me.LayoutControl1.Controls.Add(Me.grdMessageTypes)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(586, 557)
        Me.LayoutControl1.TabIndex = 32
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnGetForPattern
        '
        Me.btnGetForPattern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGetForPattern.Image = CType(resources.GetObject("btnGetForPattern.Image"), System.Drawing.Image)
        Me.btnGetForPattern.Location = New System.Drawing.Point(17, 460)
        Me.btnGetForPattern.Name = "btnGetForPattern"
        Me.btnGetForPattern.Size = New System.Drawing.Size(180, 38)
        Me.btnGetForPattern.StyleController = Me.LayoutControl1
        Me.btnGetForPattern.TabIndex = 96
        Me.btnGetForPattern.Text = "دریافت کد الگو"
        '
        'btnTemplatesSaveChanges
        '
        Me.btnTemplatesSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTemplatesSaveChanges.Image = CType(resources.GetObject("btnTemplatesSaveChanges.Image"), System.Drawing.Image)
        Me.btnTemplatesSaveChanges.Location = New System.Drawing.Point(436, 460)
        Me.btnTemplatesSaveChanges.Name = "btnTemplatesSaveChanges"
        Me.btnTemplatesSaveChanges.Size = New System.Drawing.Size(133, 38)
        Me.btnTemplatesSaveChanges.StyleController = Me.LayoutControl1
        Me.btnTemplatesSaveChanges.TabIndex = 95
        Me.btnTemplatesSaveChanges.Text = "ذخیره تغییرات"
        '
        'txtTemplateTitle
        '
        Me.txtTemplateTitle.Location = New System.Drawing.Point(309, 161)
        Me.txtTemplateTitle.Name = "txtTemplateTitle"
        Me.txtTemplateTitle.Size = New System.Drawing.Size(160, 20)
        Me.txtTemplateTitle.StyleController = Me.LayoutControl1
        Me.txtTemplateTitle.TabIndex = 97
        ConditionValidationRule1.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule1.ErrorText = "ورود اطلاعات در این قسمت الزامی است."
        Me.DxValidationProvider1.SetValidationRule(Me.txtTemplateTitle, ConditionValidationRule1)
        '
        'cmbMessageType
        '
        Me.cmbMessageType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbMessageType.EditValue = CType(4, Byte)
        Me.cmbMessageType.Location = New System.Drawing.Point(125, 161)
        Me.cmbMessageType.Name = "cmbMessageType"
        Me.cmbMessageType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMessageType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه", CType(0, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("شخصی", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("اشتراکی", CType(2, Byte), -1)})
        Me.cmbMessageType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbMessageType.Size = New System.Drawing.Size(140, 20)
        Me.cmbMessageType.StyleController = Me.LayoutControl1
        Me.cmbMessageType.TabIndex = 96
        ConditionValidationRule2.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule2.ErrorText = "ورود اطلاعات در این قسمت الزامی است."
        Me.DxValidationProvider1.SetValidationRule(Me.cmbMessageType, ConditionValidationRule2)
        '
        'memoSMSTemplate
        '
        Me.memoSMSTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoSMSTemplate.EditValue = ""
        Me.memoSMSTemplate.Location = New System.Drawing.Point(20, 86)
        Me.memoSMSTemplate.Name = "memoSMSTemplate"
        Me.memoSMSTemplate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.memoSMSTemplate.Size = New System.Drawing.Size(449, 71)
        Me.memoSMSTemplate.StyleController = Me.LayoutControl1
        Me.memoSMSTemplate.TabIndex = 94
        ConditionValidationRule3.ConditionOperator = DevExpress.XtraEditors.DXErrorProvider.ConditionOperator.IsNotBlank
        ConditionValidationRule3.ErrorText = "ورود اطلاعات در این قسمت الزامی است."
        Me.DxValidationProvider1.SetValidationRule(Me.memoSMSTemplate, ConditionValidationRule3)
        '
        'cmbKeywords
        '
        Me.cmbKeywords.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKeywords.Location = New System.Drawing.Point(20, 60)
        Me.cmbKeywords.Name = "cmbKeywords"
        Me.cmbKeywords.Properties.ActionButtonIndex = 1
        Me.cmbKeywords.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, CType(resources.GetObject("cmbKeywords.Properties.Buttons"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "درج کلید واژه", Nothing, Nothing, True), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKeywords.Properties.Items.AddRange(New Object() {"نام", "نام خانوادگی", "رمزعبور", "نام سیستم", "شناسه بستن یادداشت مالی", "جز عبارت ””غیر تکراری”” سایر موارد تابع زبان وارد شده است. عبارت به زبان فارسی باشد.", "*زبان پیش فرش نظام فارسی است، در صورت استفاده§ از زبان انگلیسی باید عنوان را به همان زبان، وارد کنید.", "*(در این صورت در زمان بستن یادداشت مالی تراکنش فاقد توضیحات خواهد شد.)§", "ارسالی در بستن یادداشت مالی", "اصلاحی در بستن یادداشت مالی", "هزینه پرسنلی", "تراکنش نام", "شرکت", "پروژه", "شناسه گروه  بودجه", "شناسه حساب", "شناسه حساب‌بانکی", "هزینه", "اعلام قیمت", "خرید"})
        Me.cmbKeywords.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbKeywords.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbKeywords.Size = New System.Drawing.Size(449, 22)
        Me.cmbKeywords.StyleController = Me.LayoutControl1
        Me.cmbKeywords.TabIndex = 94
        '
        'grdTemplates
        '
        Me.grdTemplates.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTemplates.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdTemplates.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdTemplates.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.grdTemplates.Location = New System.Drawing.Point(17, 212)
        Me.grdTemplates.MainView = Me.grdviewTemplates
        Me.grdTemplates.Name = "grdTemplates"
        Me.grdTemplates.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBoxMessageType, Me.RepositoryItemMemoExEdit1})
        Me.grdTemplates.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdTemplates.Size = New System.Drawing.Size(552, 244)
        Me.grdTemplates.TabIndex = 0
        Me.grdTemplates.UseEmbeddedNavigator = True
        Me.grdTemplates.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewTemplates})
        '
        'grdviewTemplates
        '
        Me.grdviewTemplates.Appearance.GroupPanel.Options.UseTextOptions = True
        Me.grdviewTemplates.Appearance.GroupPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTemplates.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewTemplates.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewTemplates.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewTemplates.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTemplates.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.grdviewTemplates.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTemplates.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.grdviewTemplates.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTemplates.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewTemplates.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewTemplates.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewTemplates.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewTemplates.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewTemplates.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewTemplates.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colMessageTypeId, Me.coltitle, Me.colMessageText, Me.colPatternCode})
        Me.grdviewTemplates.GridControl = Me.grdTemplates
        Me.grdviewTemplates.GroupPanelText = "برای گروه بندی ستون مورد نظر را به این قسمت بکشید."
        Me.grdviewTemplates.Name = "grdviewTemplates"
        Me.grdviewTemplates.OptionsFind.FindNullPrompt = "عبارت مورد نظر جهت جستجو را وارد کنید ..."
        Me.grdviewTemplates.OptionsFind.ShowCloseButton = False
        Me.grdviewTemplates.OptionsPrint.PrintFilterInfo = True
        Me.grdviewTemplates.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewTemplates.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewTemplates.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewTemplates.OptionsView.RowAutoHeight = True
        Me.grdviewTemplates.OptionsView.ShowGroupPanel = False
        Me.grdviewTemplates.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colMessageTypeId, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        '
        'colMessageTypeId
        '
        Me.colMessageTypeId.AppearanceCell.Options.UseTextOptions = True
        Me.colMessageTypeId.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMessageTypeId.AppearanceHeader.Options.UseTextOptions = True
        Me.colMessageTypeId.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMessageTypeId.Caption = "طبقه بندی"
        Me.colMessageTypeId.ColumnEdit = Me.RepositoryItemImageComboBoxMessageType
        Me.colMessageTypeId.FieldName = "MessageTypeId"
        Me.colMessageTypeId.MaxWidth = 84
        Me.colMessageTypeId.MinWidth = 84
        Me.colMessageTypeId.Name = "colMessageTypeId"
        Me.colMessageTypeId.Visible = True
        Me.colMessageTypeId.VisibleIndex = 0
        Me.colMessageTypeId.Width = 84
        '
        'RepositoryItemImageComboBoxMessageType
        '
        Me.RepositoryItemImageComboBoxMessageType.AutoHeight = False
        Me.RepositoryItemImageComboBoxMessageType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxMessageType.Name = "RepositoryItemImageComboBoxMessageType"
        '
        'coltitle
        '
        Me.coltitle.AppearanceCell.Options.UseTextOptions = True
        Me.coltitle.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.coltitle.AppearanceHeader.Options.UseTextOptions = True
        Me.coltitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.coltitle.Caption = "عنوان"
        Me.coltitle.FieldName = "title"
        Me.coltitle.MaxWidth = 200
        Me.coltitle.MinWidth = 70
        Me.coltitle.Name = "coltitle"
        Me.coltitle.Visible = True
        Me.coltitle.VisibleIndex = 1
        Me.coltitle.Width = 134
        '
        'colMessageText
        '
        Me.colMessageText.AppearanceHeader.Options.UseTextOptions = True
        Me.colMessageText.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMessageText.Caption = "متن پیام"
        Me.colMessageText.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.colMessageText.FieldName = "MessageText"
        Me.colMessageText.Name = "colMessageText"
        Me.colMessageText.Visible = True
        Me.colMessageText.VisibleIndex = 2
        Me.colMessageText.Width = 229
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        Me.RepositoryItemMemoExEdit1.ShowIcon = False
        '
        'colPatternCode
        '
        Me.colPatternCode.AppearanceHeader.Options.UseTextOptions = True
        Me.colPatternCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPatternCode.Caption = "کد الگو"
        Me.colPatternCode.FieldName = "PatternCode"
        Me.colPatternCode.MaxWidth = 100
        Me.colPatternCode.MinWidth = 60
        Me.colPatternCode.Name = "colPatternCode"
        Me.colPatternCode.Visible = True
        Me.colPatternCode.VisibleIndex = 3
        Me.colPatternCode.Width = 60
        '
        'btnInsert
        '
        Me.btnInsert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnInsert.Location = New System.Drawing.Point(20, 161)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(101, 28)
        Me.btnInsert.StyleController = Me.LayoutControl1
        Me.btnInsert.TabIndex = 6
        Me.btnInsert.Text = "&افزودن"
        '
        'btnMessageTypesSaveChanges
        '
        Me.btnMessageTypesSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMessageTypesSaveChanges.Image = CType(resources.GetObject("btnMessageTypesSaveChanges.Image"), System.Drawing.Image)
        Me.btnMessageTypesSaveChanges.Location = New System.Drawing.Point(17, 460)
        Me.btnMessageTypesSaveChanges.Name = "btnMessageTypesSaveChanges"
        Me.btnMessageTypesSaveChanges.Size = New System.Drawing.Size(142, 38)
        Me.btnMessageTypesSaveChanges.StyleController = Me.LayoutControl1
        Me.btnMessageTypesSaveChanges.TabIndex = 94
        Me.btnMessageTypesSaveChanges.Text = "ثبت تغییرات در نام طبقه‌بندی‌ها"
        '
        'grdMessageTypes
        '
        Me.grdMessageTypes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.Append.Hint = "ایجاد"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.CancelEdit.Hint = "انصراف از تغییر"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.Edit.Hint = "تغییر"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.EndEdit.Hint = "ثبت تغییر"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.First.Hint = "اولین رکورد"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.Last.Hint = "آخرین رکورد"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.Next.Hint = "رکورد بعدی"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.NextPage.Hint = "صفحه بعدی"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.Prev.Hint = "رکورد قبلی"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.PrevPage.Hint = "صفحه قبلی"
        Me.grdMessageTypes.EmbeddedNavigator.Buttons.Remove.Hint = "حذف"
        Me.grdMessageTypes.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdMessageTypes.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdMessageTypes.Location = New System.Drawing.Point(17, 39)
        Me.grdMessageTypes.MainView = Me.GridViewMessageTypes
        Me.grdMessageTypes.Name = "grdMessageTypes"
        Me.grdMessageTypes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.grdMessageTypes.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.grdMessageTypes.Size = New System.Drawing.Size(552, 417)
        Me.grdMessageTypes.TabIndex = 95
        Me.grdMessageTypes.UseEmbeddedNavigator = True
        Me.grdMessageTypes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewMessageTypes})
        '
        'GridViewMessageTypes
        '
        Me.GridViewMessageTypes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colName, Me.GridColumn1})
        Me.GridViewMessageTypes.GridControl = Me.grdMessageTypes
        Me.GridViewMessageTypes.Name = "GridViewMessageTypes"
        Me.GridViewMessageTypes.NewItemRowText = "جهت ایجاد طبقه‌بندی جدید کلیک کنید."
        Me.GridViewMessageTypes.OptionsFind.FindNullPrompt = "عبارت مورد نظر جهت جستجو را وارد کنید ..."
        Me.GridViewMessageTypes.OptionsFind.ShowCloseButton = False
        Me.GridViewMessageTypes.OptionsNavigation.AutoFocusNewRow = True
        Me.GridViewMessageTypes.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewMessageTypes.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewMessageTypes.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridViewMessageTypes.OptionsView.ShowGroupPanel = False
        '
        'colName
        '
        Me.colName.AppearanceHeader.Options.UseTextOptions = True
        Me.colName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colName.Caption = "عنوان"
        Me.colName.FieldName = "title"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.FieldName = "Id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "d"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.EmptySpaceItem2, Me.TabbedControlGroup1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(586, 557)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 509)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(96, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(96, 509)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(484, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup2
        Me.TabbedControlGroup1.SelectedTabPageIndex = 1
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(580, 509)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4, Me.LayoutControlGroup2})
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "عنوان الگو"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup5, Me.LayoutControlItem11, Me.LayoutControlItem8, Me.LayoutControlItem10, Me.EmptySpaceItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(556, 463)
        Me.LayoutControlGroup2.Text = "الگوها"
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem9, Me.LayoutControlItem6, Me.LayoutControlItem7})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(556, 157)
        Me.LayoutControlGroup5.Text = "اطلاعات الگو"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem3.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem3.Control = Me.cmbKeywords
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(550, 26)
        Me.LayoutControlItem3.Text = "کلید واژه ها"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem4.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem4.Control = Me.memoSMSTemplate
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(550, 75)
        Me.LayoutControlItem4.Text = "متن الگو"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnInsert
        Me.LayoutControlItem9.CustomizationFormText = "افزودن"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 101)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(105, 32)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(105, 32)
        Me.LayoutControlItem9.Name = "افزودن"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(105, 32)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem6.Control = Me.cmbMessageType
        Me.LayoutControlItem6.Location = New System.Drawing.Point(105, 101)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(184, 32)
        Me.LayoutControlItem6.Text = "طبقه بندی"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(35, 13)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutControlItem7.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LayoutControlItem7.Control = Me.txtTemplateTitle
        Me.LayoutControlItem7.Location = New System.Drawing.Point(289, 101)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(261, 32)
        Me.LayoutControlItem7.Text = "عنوان"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.grdTemplates
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 157)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(556, 264)
        Me.LayoutControlItem11.Text = "الگوی‌های ثبت شده"
        Me.LayoutControlItem11.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(94, 13)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnTemplatesSaveChanges
        Me.LayoutControlItem8.Location = New System.Drawing.Point(419, 421)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(137, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnGetForPattern
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 421)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(184, 42)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(184, 42)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(184, 42)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(184, 421)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(235, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem5, Me.EmptySpaceItem1})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(556, 463)
        Me.LayoutControlGroup4.Text = "طبقه‌بندی‌ها"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdMessageTypes
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(556, 421)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnMessageTypesSaveChanges
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 421)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(146, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(146, 421)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(410, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(142, 513)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(291, 40)
        Me.FlyoutPanel1.TabIndex = 93
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(291, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "عملیات با موفقیت انجام شد."
        '
        'mngSMSTemplates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(586, 557)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "mngSMSTemplates"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مدیریت الگوهای پیامک اشتراکی"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtTemplateTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMessageType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoSMSTemplate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKeywords.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTemplates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewTemplates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxMessageType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMessageTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewMessageTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        CType(Me.DxValidationProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnInsert As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents grdTemplates As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewTemplates As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMessageTypeId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents cmbKeywords As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents memoSMSTemplate As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdMessageTypes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewMessageTypes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnMessageTypesSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents cmbMessageType As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtTemplateTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DxValidationProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider
    Friend WithEvents btnTemplatesSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents colMessageText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxMessageType As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents btnGetForPattern As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colPatternCode As DevExpress.XtraGrid.Columns.GridColumn

End Class
