<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptTarakonesh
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptTarakonesh))
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePicker2 = New PersianDatePicker.PersianDatePicker()
        Me.btnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.tsMergeTopIDs = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsPrintComments = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsShowCheckBox = New DevExpress.XtraEditors.ToggleSwitch()
        Me.rdgrpResultOrder = New DevExpress.XtraEditors.RadioGroup()
        Me.tsWithPayerDetails = New DevExpress.XtraEditors.ToggleSwitch()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.rdgrpChequeDateType = New DevExpress.XtraEditors.RadioGroup()
        Me.tsWithInternalTransaction = New DevExpress.XtraEditors.ToggleSwitch()
        Me.tsCheckChequeDate = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cmbAccounts = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdcolDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolInc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolDec = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.grdcolTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.grdcolMandeh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolKind = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdcolPayer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciCheckChequeDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciChequeDateType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciNote = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItemPrintGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemExport2Excel = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.tsMergeTopIDs.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsPrintComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsShowCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpResultOrder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithPayerDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsWithInternalTransaction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciNote, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = False
        Me.PersianDatePicker1.Location = New System.Drawing.Point(679, 28)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker1.Serial = "00000000-0000-0000-0000-000000000000"
        Me.PersianDatePicker1.Size = New System.Drawing.Size(266, 30)
        Me.PersianDatePicker1.TabIndex = 0
        '
        'PersianDatePicker2
        '
        Me.PersianDatePicker2.EnterMoveNextControl = False
        Me.PersianDatePicker2.LoadEmpty = False
        Me.PersianDatePicker2.Location = New System.Drawing.Point(679, 62)
        Me.PersianDatePicker2.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker2.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker2.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.Name = "PersianDatePicker2"
        Me.PersianDatePicker2.ReadOnly = False
        Me.PersianDatePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker2.Serial = "00000000-0000-0000-0000-000000000000"
        Me.PersianDatePicker2.Size = New System.Drawing.Size(267, 30)
        Me.PersianDatePicker2.TabIndex = 1
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Image = CType(resources.GetObject("btnCalc.Image"), System.Drawing.Image)
        Me.btnCalc.Location = New System.Drawing.Point(674, 399)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(288, 38)
        Me.btnCalc.StyleController = Me.LayoutControl1
        Me.btnCalc.TabIndex = 3
        Me.btnCalc.Text = "مشاهده"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.tsMergeTopIDs)
        Me.LayoutControl1.Controls.Add(Me.tsPrintComments)
        Me.LayoutControl1.Controls.Add(Me.tsShowCheckBox)
        Me.LayoutControl1.Controls.Add(Me.rdgrpResultOrder)
        Me.LayoutControl1.Controls.Add(Me.tsWithPayerDetails)
        Me.LayoutControl1.Controls.Add(Me.MemoEdit1)
        Me.LayoutControl1.Controls.Add(Me.rdgrpChequeDateType)
        Me.LayoutControl1.Controls.Add(Me.tsWithInternalTransaction)
        Me.LayoutControl1.Controls.Add(Me.tsCheckChequeDate)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker2)
        Me.LayoutControl1.Controls.Add(Me.cmbAccounts)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnCalc)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(200, 272, 250, 350)
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(967, 590)
        Me.LayoutControl1.TabIndex = 67
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(674, 469)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(288, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 77
        Me.DropDownButtonPrint.Text = "چاپ گزارش ..."
        '
        'tsMergeTopIDs
        '
        Me.tsMergeTopIDs.EditValue = True
        Me.tsMergeTopIDs.Location = New System.Drawing.Point(674, 371)
        Me.tsMergeTopIDs.Name = "tsMergeTopIDs"
        Me.tsMergeTopIDs.Properties.OffText = "خیر"
        Me.tsMergeTopIDs.Properties.OnText = "بله"
        Me.tsMergeTopIDs.Size = New System.Drawing.Size(107, 24)
        Me.tsMergeTopIDs.StyleController = Me.LayoutControl1
        Me.tsMergeTopIDs.TabIndex = 69
        '
        'tsPrintComments
        '
        Me.tsPrintComments.Location = New System.Drawing.Point(674, 441)
        Me.tsPrintComments.Name = "tsPrintComments"
        Me.tsPrintComments.Properties.OffText = "خیر"
        Me.tsPrintComments.Properties.OnText = "بله"
        Me.tsPrintComments.Size = New System.Drawing.Size(107, 24)
        Me.tsPrintComments.StyleController = Me.LayoutControl1
        Me.tsPrintComments.TabIndex = 69
        '
        'tsShowCheckBox
        '
        Me.tsShowCheckBox.Location = New System.Drawing.Point(674, 521)
        Me.tsShowCheckBox.Name = "tsShowCheckBox"
        Me.tsShowCheckBox.Properties.OffText = "خیر"
        Me.tsShowCheckBox.Properties.OnText = "بله"
        Me.tsShowCheckBox.Size = New System.Drawing.Size(107, 24)
        Me.tsShowCheckBox.StyleController = Me.LayoutControl1
        Me.tsShowCheckBox.TabIndex = 68
        '
        'rdgrpResultOrder
        '
        Me.rdgrpResultOrder.Location = New System.Drawing.Point(674, 337)
        Me.rdgrpResultOrder.Name = "rdgrpResultOrder"
        Me.rdgrpResultOrder.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.rdgrpResultOrder.Properties.Appearance.Options.UseFont = True
        Me.rdgrpResultOrder.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "خلاصه"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "تفصیلی")})
        Me.rdgrpResultOrder.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpResultOrder.Size = New System.Drawing.Size(196, 30)
        Me.rdgrpResultOrder.StyleController = Me.LayoutControl1
        Me.rdgrpResultOrder.TabIndex = 69
        '
        'tsWithPayerDetails
        '
        Me.tsWithPayerDetails.EditValue = True
        Me.tsWithPayerDetails.Location = New System.Drawing.Point(674, 101)
        Me.tsWithPayerDetails.Name = "tsWithPayerDetails"
        Me.tsWithPayerDetails.Properties.OffText = "خیر"
        Me.tsWithPayerDetails.Properties.OnText = "بله"
        Me.tsWithPayerDetails.Size = New System.Drawing.Size(107, 24)
        Me.tsWithPayerDetails.StyleController = Me.LayoutControl1
        Me.tsWithPayerDetails.TabIndex = 83
        '
        'MemoEdit1
        '
        Me.MemoEdit1.EditValue = "این امکان تنها برای انتقالات  نقدی صادر شده است. وضعیت چک برای چک های صادر شده وچ" & _
    "کهای برگشتی این فرم مبلغ چک را صفر گزارش خواهد نمود."
        Me.MemoEdit1.Location = New System.Drawing.Point(674, 287)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Properties.ReadOnly = True
        Me.MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MemoEdit1.Size = New System.Drawing.Size(288, 46)
        Me.MemoEdit1.StyleController = Me.LayoutControl1
        Me.MemoEdit1.TabIndex = 83
        '
        'rdgrpChequeDateType
        '
        Me.rdgrpChequeDateType.Location = New System.Drawing.Point(674, 197)
        Me.rdgrpChequeDateType.Name = "rdgrpChequeDateType"
        Me.rdgrpChequeDateType.Properties.Appearance.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.rdgrpChequeDateType.Properties.Appearance.Options.UseFont = True
        Me.rdgrpChequeDateType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "مبنای وصول چک"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "مبنای سررسید چک")})
        Me.rdgrpChequeDateType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdgrpChequeDateType.Size = New System.Drawing.Size(242, 58)
        Me.rdgrpChequeDateType.StyleController = Me.LayoutControl1
        Me.rdgrpChequeDateType.TabIndex = 68
        '
        'tsWithInternalTransaction
        '
        Me.tsWithInternalTransaction.EditValue = True
        Me.tsWithInternalTransaction.Location = New System.Drawing.Point(674, 259)
        Me.tsWithInternalTransaction.Name = "tsWithInternalTransaction"
        Me.tsWithInternalTransaction.Properties.OffText = "خیر"
        Me.tsWithInternalTransaction.Properties.OnText = "بله"
        Me.tsWithInternalTransaction.Size = New System.Drawing.Size(107, 24)
        Me.tsWithInternalTransaction.StyleController = Me.LayoutControl1
        Me.tsWithInternalTransaction.TabIndex = 68
        Me.tsWithInternalTransaction.ToolTip = "شامل تراکنشهای دریافتی از سایر حسابها نیز بشود"
        '
        'tsCheckChequeDate
        '
        Me.tsCheckChequeDate.EditValue = True
        Me.tsCheckChequeDate.Location = New System.Drawing.Point(674, 169)
        Me.tsCheckChequeDate.Name = "tsCheckChequeDate"
        Me.tsCheckChequeDate.Properties.OffText = "خیر"
        Me.tsCheckChequeDate.Properties.OnText = "بله"
        Me.tsCheckChequeDate.Size = New System.Drawing.Size(107, 24)
        Me.tsCheckChequeDate.StyleController = Me.LayoutControl1
        Me.tsCheckChequeDate.TabIndex = 82
        '
        'cmbAccounts
        '
        Me.cmbAccounts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAccounts.Location = New System.Drawing.Point(674, 145)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccounts.Properties.Sorted = True
        Me.cmbAccounts.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbAccounts.Size = New System.Drawing.Size(288, 20)
        Me.cmbAccounts.StyleController = Me.LayoutControl1
        Me.cmbAccounts.TabIndex = 63
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdResult.DataMember = "Result"
        '
        'grdResult.EmbeddedNavigator
        '
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "ابتدا"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "انتها"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "پایین"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "بالا"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "سطر {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(22, 5)
        Me.grdResult.MainView = Me.GridView1
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBox1})
        Me.grdResult.Size = New System.Drawing.Size(648, 582)
        Me.grdResult.TabIndex = 5
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.AppearancePrint.EvenRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.EvenRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupFooter.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupFooter.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.GroupRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.GroupRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.OddRow.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.OddRow.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font("B Nazanin", 9.75!)
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.grdcolDate, Me.grdcolInc, Me.grdcolDec, Me.grdcolComment, Me.grdcolTitle, Me.grdcolAccount, Me.grdcolMandeh, Me.grdcolKind, Me.grdcolPayer})
        Me.GridView1.GridControl = Me.grdResult
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = "بحث در گزارش"
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsView.EnableAppearanceEvenRow = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.ViewCaption = "نتایج جستجو"
        '
        'grdcolDate
        '
        Me.grdcolDate.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolDate.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolDate.Caption = "سررسید"
        Me.grdcolDate.FieldName = "Date"
        Me.grdcolDate.MaxWidth = 84
        Me.grdcolDate.MinWidth = 84
        Me.grdcolDate.Name = "grdcolDate"
        Me.grdcolDate.OptionsColumn.AllowEdit = False
        Me.grdcolDate.OptionsColumn.AllowFocus = False
        Me.grdcolDate.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolDate.OptionsColumn.ReadOnly = True
        Me.grdcolDate.Visible = True
        Me.grdcolDate.VisibleIndex = 2
        Me.grdcolDate.Width = 84
        '
        'grdcolInc
        '
        Me.grdcolInc.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolInc.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolInc.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolInc.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolInc.Caption = "دریافت"
        Me.grdcolInc.DisplayFormat.FormatString = "N0"
        Me.grdcolInc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolInc.FieldName = "Inc"
        Me.grdcolInc.MaxWidth = 140
        Me.grdcolInc.MinWidth = 118
        Me.grdcolInc.Name = "grdcolInc"
        Me.grdcolInc.OptionsColumn.AllowEdit = False
        Me.grdcolInc.OptionsColumn.AllowFocus = False
        Me.grdcolInc.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolInc.OptionsColumn.ReadOnly = True
        Me.grdcolInc.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Inc", "مجموع")})
        Me.grdcolInc.Visible = True
        Me.grdcolInc.VisibleIndex = 3
        Me.grdcolInc.Width = 134
        '
        'grdcolDec
        '
        Me.grdcolDec.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolDec.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolDec.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolDec.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolDec.Caption = "پرداخت"
        Me.grdcolDec.DisplayFormat.FormatString = "N0"
        Me.grdcolDec.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolDec.FieldName = "Dec"
        Me.grdcolDec.MaxWidth = 140
        Me.grdcolDec.MinWidth = 110
        Me.grdcolDec.Name = "grdcolDec"
        Me.grdcolDec.OptionsColumn.AllowEdit = False
        Me.grdcolDec.OptionsColumn.AllowFocus = False
        Me.grdcolDec.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolDec.OptionsColumn.ReadOnly = True
        Me.grdcolDec.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Dec", "مجموع")})
        Me.grdcolDec.Visible = True
        Me.grdcolDec.VisibleIndex = 4
        Me.grdcolDec.Width = 123
        '
        'grdcolComment
        '
        Me.grdcolComment.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolComment.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolComment.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolComment.Caption = "جزئیات"
        Me.grdcolComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.grdcolComment.FieldName = "Comment"
        Me.grdcolComment.MinWidth = 50
        Me.grdcolComment.Name = "grdcolComment"
        Me.grdcolComment.OptionsColumn.AllowEdit = False
        Me.grdcolComment.OptionsColumn.AllowFocus = False
        Me.grdcolComment.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolComment.OptionsColumn.ReadOnly = True
        Me.grdcolComment.Visible = True
        Me.grdcolComment.VisibleIndex = 7
        Me.grdcolComment.Width = 134
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'grdcolTitle
        '
        Me.grdcolTitle.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolTitle.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolTitle.Caption = "عنوان"
        Me.grdcolTitle.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.grdcolTitle.FieldName = "Title"
        Me.grdcolTitle.MinWidth = 80
        Me.grdcolTitle.Name = "grdcolTitle"
        Me.grdcolTitle.OptionsColumn.AllowEdit = False
        Me.grdcolTitle.OptionsColumn.AllowFocus = False
        Me.grdcolTitle.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolTitle.OptionsColumn.ReadOnly = True
        Me.grdcolTitle.Visible = True
        Me.grdcolTitle.VisibleIndex = 0
        Me.grdcolTitle.Width = 89
        '
        'grdcolAccount
        '
        Me.grdcolAccount.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolAccount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolAccount.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolAccount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolAccount.Caption = "حساب"
        Me.grdcolAccount.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.grdcolAccount.FieldName = "AccountDescription"
        Me.grdcolAccount.Name = "grdcolAccount"
        Me.grdcolAccount.OptionsColumn.AllowEdit = False
        Me.grdcolAccount.OptionsColumn.AllowFocus = False
        Me.grdcolAccount.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolAccount.OptionsColumn.ReadOnly = True
        Me.grdcolAccount.Visible = True
        Me.grdcolAccount.VisibleIndex = 6
        Me.grdcolAccount.Width = 69
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'grdcolMandeh
        '
        Me.grdcolMandeh.AppearanceCell.Options.UseTextOptions = True
        Me.grdcolMandeh.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.grdcolMandeh.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolMandeh.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolMandeh.Caption = "مانده"
        Me.grdcolMandeh.DisplayFormat.FormatString = "N0"
        Me.grdcolMandeh.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.grdcolMandeh.FieldName = "Mandeh"
        Me.grdcolMandeh.MaxWidth = 140
        Me.grdcolMandeh.MinWidth = 100
        Me.grdcolMandeh.Name = "grdcolMandeh"
        Me.grdcolMandeh.OptionsColumn.AllowEdit = False
        Me.grdcolMandeh.OptionsColumn.AllowFocus = False
        Me.grdcolMandeh.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdcolMandeh.OptionsColumn.ReadOnly = True
        Me.grdcolMandeh.Visible = True
        Me.grdcolMandeh.VisibleIndex = 5
        Me.grdcolMandeh.Width = 110
        '
        'grdcolKind
        '
        Me.grdcolKind.FieldName = "Kind"
        Me.grdcolKind.Name = "grdcolKind"
        '
        'grdcolPayer
        '
        Me.grdcolPayer.AppearanceHeader.Options.UseTextOptions = True
        Me.grdcolPayer.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdcolPayer.Caption = "طرف حساب"
        Me.grdcolPayer.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.grdcolPayer.FieldName = "Payer"
        Me.grdcolPayer.Name = "grdcolPayer"
        Me.grdcolPayer.OptionsColumn.AllowEdit = False
        Me.grdcolPayer.OptionsColumn.AllowFocus = False
        Me.grdcolPayer.OptionsColumn.ReadOnly = True
        Me.grdcolPayer.Visible = True
        Me.grdcolPayer.VisibleIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(674, 549)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(288, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "بستن"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem8, Me.LayoutControlGroup3, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem2, Me.lciCheckChequeDate, Me.LayoutControlItem6, Me.lciChequeDateType, Me.lciNote, Me.LayoutControlItem5, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem7, Me.LayoutControlItem11, Me.LayoutControlItem14})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(17, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(950, 592)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnCalc
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(652, 394)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(292, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.cmbAccounts
        Me.LayoutControlItem8.CustomizationFormText = "حساب"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(652, 124)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(292, 40)
        Me.LayoutControlItem8.Text = "حساب"
        Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(178, 13)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "محدوده گزارش"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem13, Me.LayoutControlItem12})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(652, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(292, 96)
        Me.LayoutControlGroup3.Text = "محدوده گزارش"
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.PersianDatePicker1
        Me.LayoutControlItem13.CustomizationFormText = "سررسید از"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(282, 34)
        Me.LayoutControlItem13.Text = "سررسید از"
        Me.LayoutControlItem13.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem13.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(7, 13)
        Me.LayoutControlItem13.TextToControlDistance = 5
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.PersianDatePicker2
        Me.LayoutControlItem12.CustomizationFormText = "سررسید تا"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(282, 34)
        Me.LayoutControlItem12.Text = "سررسید تا"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(6, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdResult
        Me.LayoutControlItem1.CustomizationFormText = "lcGrid"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "lcGrid"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(652, 586)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(652, 544)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(292, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(652, 506)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(191, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(191, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(292, 10)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciCheckChequeDate
        '
        Me.lciCheckChequeDate.Control = Me.tsCheckChequeDate
        Me.lciCheckChequeDate.Location = New System.Drawing.Point(652, 164)
        Me.lciCheckChequeDate.Name = "lciCheckChequeDate"
        Me.lciCheckChequeDate.Size = New System.Drawing.Size(292, 28)
        Me.lciCheckChequeDate.Text = "بررسی تاریخ چک"
        Me.lciCheckChequeDate.TextSize = New System.Drawing.Size(178, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.tsWithInternalTransaction
        Me.LayoutControlItem6.Location = New System.Drawing.Point(652, 254)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(292, 28)
        Me.LayoutControlItem6.Text = "با نقل و انتقال داخلی"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(178, 13)
        '
        'lciChequeDateType
        '
        Me.lciChequeDateType.Control = Me.rdgrpChequeDateType
        Me.lciChequeDateType.Location = New System.Drawing.Point(652, 192)
        Me.lciChequeDateType.MaxSize = New System.Drawing.Size(0, 62)
        Me.lciChequeDateType.MinSize = New System.Drawing.Size(100, 62)
        Me.lciChequeDateType.Name = "lciChequeDateType"
        Me.lciChequeDateType.Size = New System.Drawing.Size(292, 62)
        Me.lciChequeDateType.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciChequeDateType.Text = "نوع بررسی چک"
        Me.lciChequeDateType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciChequeDateType.TextSize = New System.Drawing.Size(41, 13)
        Me.lciChequeDateType.TextToControlDistance = 5
        '
        'lciNote
        '
        Me.lciNote.Control = Me.MemoEdit1
        Me.lciNote.Enabled = False
        Me.lciNote.Location = New System.Drawing.Point(652, 282)
        Me.lciNote.MaxSize = New System.Drawing.Size(0, 50)
        Me.lciNote.MinSize = New System.Drawing.Size(14, 50)
        Me.lciNote.Name = "lciNote"
        Me.lciNote.Size = New System.Drawing.Size(292, 50)
        Me.lciNote.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciNote.TextSize = New System.Drawing.Size(0, 0)
        Me.lciNote.TextVisible = False
        Me.lciNote.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.tsWithPayerDetails
        Me.LayoutControlItem5.Location = New System.Drawing.Point(652, 96)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(292, 28)
        Me.LayoutControlItem5.Text = "اطلاعات طرف حساب"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(178, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.tsShowCheckBox
        Me.LayoutControlItem9.Location = New System.Drawing.Point(652, 516)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(292, 28)
        Me.LayoutControlItem9.Text = "انتخاب چنددانه از ردیف ها"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(178, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.tsPrintComments
        Me.LayoutControlItem10.Location = New System.Drawing.Point(652, 436)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(292, 28)
        Me.LayoutControlItem10.Text = "چاپ جزئیات در گزارش"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(178, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.rdgrpResultOrder
        Me.LayoutControlItem7.Location = New System.Drawing.Point(652, 332)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(0, 34)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(146, 34)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(292, 34)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.Text = "نمایش نتایج به صورت"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(87, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.tsMergeTopIDs
        Me.LayoutControlItem11.Location = New System.Drawing.Point(652, 366)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(292, 28)
        Me.LayoutControlItem11.Text = "ادغام تراکنشها با سررسیدهای نزدیک"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(178, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem14.Location = New System.Drawing.Point(652, 464)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(292, 42)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "GozareshTarakoneshha"
        Me.SaveFileDialog1.Filter = "Excel Files (*.xlsx)|*.xlsx"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(967, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 590)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(967, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 590)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(967, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 590)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ گزارش"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = "خروجی گزارش"
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = "BarButtonItemExport2Excel"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'rptTarakonesh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(967, 590)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 598)
        Me.Name = "rptTarakonesh"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش فهرست تراکنشها"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.tsMergeTopIDs.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsPrintComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsShowCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpResultOrder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithPayerDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgrpChequeDateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsWithInternalTransaction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsCheckChequeDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAccounts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciCheckChequeDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciChequeDateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciNote, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PersianDatePicker1 As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePicker2 As PersianDatePicker.PersianDatePicker
    Friend WithEvents btnCalc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdcolDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolInc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolDec As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbAccounts As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents grdcolAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdcolMandeh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grdcolKind As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsCheckChequeDate As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lciCheckChequeDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents grdcolPayer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tsWithInternalTransaction As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdgrpChequeDateType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lciChequeDateType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lciNote As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsWithPayerDetails As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rdgrpResultOrder As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsShowCheckBox As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsPrintComments As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tsMergeTopIDs As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
End Class
