<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mngPeople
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mngPeople))
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnChangeInitialCredit = New DevExpress.XtraEditors.SimpleButton()
        Me.chkAutoSaveChanges = New DevExpress.XtraEditors.CheckEdit()
        Me.btnMerge = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDeletePerson = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.BarAndDockingController1 = New DevExpress.XtraBars.BarAndDockingController(Me.components)
        Me.btnAddNewPerson = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnDocuments = New DevExpress.XtraEditors.SimpleButton()
        Me.grdPeople = New DevExpress.XtraGrid.GridControl()
        Me.grdviewPeople = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobile1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInitialCredit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPassword = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colemail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMobile2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmergencyPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmergencyMobile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmergencyAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCodeMelli = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBankAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJob = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContractStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colContractEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciDocuments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FlyoutPanel1 = New DevExpress.Utils.FlyoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.chkAutoSaveChanges.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.grdPeople, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewPeople, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlyoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.Controller = Me.BarAndDockingController1
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.Horizontal
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(1087, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(38, 547)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("c0b4d5f6-0f12-4885-8ecd-243b53d5c3db")
        Me.DockPanel1.Image = CType(resources.GetObject("DockPanel1.Image"), System.Drawing.Image)
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowDockBottom = False
        Me.DockPanel1.Options.AllowDockFill = False
        Me.DockPanel1.Options.AllowDockLeft = False
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.FloatOnDblClick = False
        Me.DockPanel1.Options.ShowAutoHideButton = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(226, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(226, 547)
        Me.DockPanel1.TabText = "کنترلها"
        Me.DockPanel1.Text = "کنترلها"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl2)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(217, 520)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnChangeInitialCredit)
        Me.LayoutControl2.Controls.Add(Me.chkAutoSaveChanges)
        Me.LayoutControl2.Controls.Add(Me.btnMerge)
        Me.LayoutControl2.Controls.Add(Me.btnPrint)
        Me.LayoutControl2.Controls.Add(Me.BtnDeletePerson)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(217, 520)
        Me.LayoutControl2.TabIndex = 92
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnChangeInitialCredit
        '
        Me.btnChangeInitialCredit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangeInitialCredit.Image = CType(resources.GetObject("btnChangeInitialCredit.Image"), System.Drawing.Image)
        Me.btnChangeInitialCredit.Location = New System.Drawing.Point(4, 4)
        Me.btnChangeInitialCredit.Name = "btnChangeInitialCredit"
        Me.btnChangeInitialCredit.Size = New System.Drawing.Size(209, 38)
        Me.btnChangeInitialCredit.StyleController = Me.LayoutControl2
        Me.btnChangeInitialCredit.TabIndex = 93
        Me.btnChangeInitialCredit.Text = "کردت اولیه"
        '
        'chkAutoSaveChanges
        '
        Me.chkAutoSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAutoSaveChanges.EditValue = True
        Me.chkAutoSaveChanges.Location = New System.Drawing.Point(4, 172)
        Me.chkAutoSaveChanges.Name = "chkAutoSaveChanges"
        Me.chkAutoSaveChanges.Properties.Appearance.Options.UseTextOptions = True
        Me.chkAutoSaveChanges.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAutoSaveChanges.Properties.Caption = "ذخیره خودکار تغییرات در دیتابیس"
        Me.chkAutoSaveChanges.Size = New System.Drawing.Size(209, 19)
        Me.chkAutoSaveChanges.StyleController = Me.LayoutControl2
        Me.chkAutoSaveChanges.TabIndex = 43
        '
        'btnMerge
        '
        Me.btnMerge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMerge.Image = CType(resources.GetObject("btnMerge.Image"), System.Drawing.Image)
        Me.btnMerge.Location = New System.Drawing.Point(4, 130)
        Me.btnMerge.Name = "btnMerge"
        Me.btnMerge.Size = New System.Drawing.Size(209, 38)
        Me.btnMerge.StyleController = Me.LayoutControl2
        Me.btnMerge.TabIndex = 91
        Me.btnMerge.Text = "ادغام"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(4, 88)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(209, 38)
        Me.btnPrint.StyleController = Me.LayoutControl2
        Me.btnPrint.TabIndex = 41
        Me.btnPrint.Text = "لیست افراد"
        '
        'BtnDeletePerson
        '
        Me.BtnDeletePerson.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDeletePerson.Image = CType(resources.GetObject("BtnDeletePerson.Image"), System.Drawing.Image)
        Me.BtnDeletePerson.Location = New System.Drawing.Point(4, 46)
        Me.BtnDeletePerson.Name = "BtnDeletePerson"
        Me.BtnDeletePerson.Size = New System.Drawing.Size(209, 38)
        Me.BtnDeletePerson.StyleController = Me.LayoutControl2
        Me.BtnDeletePerson.TabIndex = 40
        Me.BtnDeletePerson.Text = "کسر به حجر"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "Root"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(217, 520)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.BtnDeletePerson
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(213, 42)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 191)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(213, 325)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnPrint
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(213, 42)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnMerge
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 126)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(213, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.chkAutoSaveChanges
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 168)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(213, 23)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnChangeInitialCredit
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(213, 42)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'BarAndDockingController1
        '
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.Options.UseTextOptions = True
        Me.BarAndDockingController1.AppearancesDocking.PanelCaptionActive.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BarAndDockingController1.PropertiesBar.DefaultGlyphSize = New System.Drawing.Size(16, 16)
        Me.BarAndDockingController1.PropertiesBar.DefaultLargeGlyphSize = New System.Drawing.Size(32, 32)
        '
        'btnAddNewPerson
        '
        Me.btnAddNewPerson.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddNewPerson.Image = CType(resources.GetObject("btnAddNewPerson.Image"), System.Drawing.Image)
        Me.btnAddNewPerson.Location = New System.Drawing.Point(969, 497)
        Me.btnAddNewPerson.Name = "btnAddNewPerson"
        Me.btnAddNewPerson.Size = New System.Drawing.Size(106, 38)
        Me.btnAddNewPerson.StyleController = Me.LayoutControl1
        Me.btnAddNewPerson.TabIndex = 34
        Me.btnAddNewPerson.Text = "جدید"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnDocuments)
        Me.LayoutControl1.Controls.Add(Me.grdPeople)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnAddNewPerson)
        Me.LayoutControl1.Controls.Add(Me.btnSaveChanges)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1087, 547)
        Me.LayoutControl1.TabIndex = 90
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnDocuments
        '
        Me.btnDocuments.Appearance.Options.UseTextOptions = True
        Me.btnDocuments.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDocuments.Image = CType(resources.GetObject("btnDocuments.Image"), System.Drawing.Image)
        Me.btnDocuments.Location = New System.Drawing.Point(727, 497)
        Me.btnDocuments.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDocuments.MinimumSize = New System.Drawing.Size(22, 26)
        Me.btnDocuments.Name = "btnDocuments"
        Me.btnDocuments.Size = New System.Drawing.Size(136, 38)
        Me.btnDocuments.StyleController = Me.LayoutControl1
        Me.btnDocuments.TabIndex = 92
        Me.btnDocuments.Text = "پرداختی ها"
        Me.btnDocuments.ToolTip = "افتتاح اسناد حسابداری مربوط به اشخاص"
        '
        'grdPeople
        '
        Me.grdPeople.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPeople.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdPeople.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdPeople.EmbeddedNavigator.TextStringFormat = "سطر {0} از {1}"
        Me.grdPeople.Location = New System.Drawing.Point(12, 12)
        Me.grdPeople.MainView = Me.grdviewPeople
        Me.grdPeople.Name = "grdPeople"
        Me.grdPeople.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1})
        Me.grdPeople.Size = New System.Drawing.Size(1063, 481)
        Me.grdPeople.TabIndex = 41
        Me.grdPeople.UseEmbeddedNavigator = True
        Me.grdPeople.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewPeople})
        '
        'grdviewPeople
        '
        Me.grdviewPeople.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colName, Me.colMobile1, Me.colPhone, Me.colCredit, Me.colInitialCredit, Me.colUserName, Me.colPassword, Me.colemail, Me.colMobile2, Me.colEmergencyPhone, Me.colEmergencyMobile, Me.colEmergencyAddress, Me.colCodeMelli, Me.colBankAccount, Me.colPersonCode, Me.colJob, Me.colContractStartDate, Me.colContractEndDate, Me.colComment, Me.colStatus})
        Me.grdviewPeople.GridControl = Me.grdPeople
        Me.grdviewPeople.Name = "grdviewPeople"
        Me.grdviewPeople.OptionsFind.AlwaysVisible = True
        Me.grdviewPeople.OptionsFind.FindNullPrompt = "جستجو"
        Me.grdviewPeople.OptionsFind.ShowCloseButton = False
        Me.grdviewPeople.OptionsView.ColumnAutoWidth = False
        Me.grdviewPeople.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewPeople.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewPeople.OptionsView.ShowFooter = True
        Me.grdviewPeople.OptionsView.ShowGroupPanel = False
        Me.grdviewPeople.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colID
        '
        Me.colID.AppearanceCell.Options.UseTextOptions = True
        Me.colID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colID.AppearanceHeader.Options.UseTextOptions = True
        Me.colID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colID.Caption = "ای دی"
        Me.colID.FieldName = "ID"
        Me.colID.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colID.MaxWidth = 40
        Me.colID.MinWidth = 40
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.AllowFocus = False
        Me.colID.OptionsColumn.ReadOnly = True
        Me.colID.Visible = True
        Me.colID.VisibleIndex = 0
        Me.colID.Width = 40
        '
        'colName
        '
        Me.colName.AppearanceHeader.Options.UseTextOptions = True
        Me.colName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colName.Caption = "نام و نام خانوادگی"
        Me.colName.FieldName = "Name"
        Me.colName.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 1
        '
        'colMobile1
        '
        Me.colMobile1.AppearanceHeader.Options.UseTextOptions = True
        Me.colMobile1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMobile1.Caption = "موبایل  های تماس"
        Me.colMobile1.FieldName = "Mobile1"
        Me.colMobile1.Name = "colMobile1"
        Me.colMobile1.Visible = True
        Me.colMobile1.VisibleIndex = 2
        '
        'colPhone
        '
        Me.colPhone.AppearanceHeader.Options.UseTextOptions = True
        Me.colPhone.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPhone.Caption = "تلفن های تماس"
        Me.colPhone.FieldName = "Phone"
        Me.colPhone.Name = "colPhone"
        Me.colPhone.Visible = True
        Me.colPhone.VisibleIndex = 6
        '
        'colCredit
        '
        Me.colCredit.AppearanceCell.Options.UseTextOptions = True
        Me.colCredit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colCredit.AppearanceHeader.Options.UseTextOptions = True
        Me.colCredit.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCredit.Caption = "اعتبار"
        Me.colCredit.DisplayFormat.FormatString = "c0"
        Me.colCredit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCredit.FieldName = "Credit"
        Me.colCredit.Name = "colCredit"
        Me.colCredit.OptionsColumn.AllowEdit = False
        Me.colCredit.OptionsColumn.ReadOnly = True
        Me.colCredit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Credit", "{0:c0}")})
        Me.colCredit.Visible = True
        Me.colCredit.VisibleIndex = 3
        '
        'colInitialCredit
        '
        Me.colInitialCredit.Caption = "اعتبار اولیه"
        Me.colInitialCredit.DisplayFormat.FormatString = "c0"
        Me.colInitialCredit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colInitialCredit.FieldName = "InitialCredit"
        Me.colInitialCredit.Name = "colInitialCredit"
        Me.colInitialCredit.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "InitialCredit", "{0:c0}")})
        '
        'colUserName
        '
        Me.colUserName.AppearanceHeader.Options.UseTextOptions = True
        Me.colUserName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUserName.Caption = "نام کاربری"
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        '
        'colPassword
        '
        Me.colPassword.AppearanceHeader.Options.UseTextOptions = True
        Me.colPassword.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPassword.Caption = "رمز عبور"
        Me.colPassword.FieldName = "Password"
        Me.colPassword.Name = "colPassword"
        '
        'colemail
        '
        Me.colemail.AppearanceHeader.Options.UseTextOptions = True
        Me.colemail.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colemail.Caption = "پست الکترونیک"
        Me.colemail.FieldName = "Email"
        Me.colemail.Name = "colemail"
        Me.colemail.Visible = True
        Me.colemail.VisibleIndex = 5
        '
        'colMobile2
        '
        Me.colMobile2.AppearanceHeader.Options.UseTextOptions = True
        Me.colMobile2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMobile2.Caption = "موبایل های اضافی"
        Me.colMobile2.FieldName = "Mobile2"
        Me.colMobile2.Name = "colMobile2"
        Me.colMobile2.Visible = True
        Me.colMobile2.VisibleIndex = 7
        '
        'colEmergencyPhone
        '
        Me.colEmergencyPhone.AppearanceHeader.Options.UseTextOptions = True
        Me.colEmergencyPhone.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEmergencyPhone.Caption = "شماره ضروری"
        Me.colEmergencyPhone.FieldName = "EmergencyPhone"
        Me.colEmergencyPhone.Name = "colEmergencyPhone"
        Me.colEmergencyPhone.Visible = True
        Me.colEmergencyPhone.VisibleIndex = 8
        '
        'colEmergencyMobile
        '
        Me.colEmergencyMobile.AppearanceHeader.Options.UseTextOptions = True
        Me.colEmergencyMobile.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEmergencyMobile.Caption = "موبایل ضروری"
        Me.colEmergencyMobile.FieldName = "EmergencyMobile"
        Me.colEmergencyMobile.Name = "colEmergencyMobile"
        Me.colEmergencyMobile.Visible = True
        Me.colEmergencyMobile.VisibleIndex = 9
        '
        'colEmergencyAddress
        '
        Me.colEmergencyAddress.AppearanceHeader.Options.UseTextOptions = True
        Me.colEmergencyAddress.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEmergencyAddress.Caption = "آدرس ضروری"
        Me.colEmergencyAddress.FieldName = "EmergencyAddress"
        Me.colEmergencyAddress.Name = "colEmergencyAddress"
        Me.colEmergencyAddress.Visible = True
        Me.colEmergencyAddress.VisibleIndex = 10
        '
        'colCodeMelli
        '
        Me.colCodeMelli.AppearanceHeader.Options.UseTextOptions = True
        Me.colCodeMelli.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCodeMelli.Caption = "کد ملی"
        Me.colCodeMelli.FieldName = "CodeMelli"
        Me.colCodeMelli.Name = "colCodeMelli"
        Me.colCodeMelli.Visible = True
        Me.colCodeMelli.VisibleIndex = 11
        '
        'colBankAccount
        '
        Me.colBankAccount.Caption = "حساب بانکی"
        Me.colBankAccount.FieldName = "BankAccount"
        Me.colBankAccount.Name = "colBankAccount"
        Me.colBankAccount.Visible = True
        Me.colBankAccount.VisibleIndex = 12
        '
        'colPersonCode
        '
        Me.colPersonCode.Caption = "کد شخص"
        Me.colPersonCode.FieldName = "PersonCode"
        Me.colPersonCode.Name = "colPersonCode"
        Me.colPersonCode.Visible = True
        Me.colPersonCode.VisibleIndex = 13
        '
        'colJob
        '
        Me.colJob.AppearanceHeader.Options.UseTextOptions = True
        Me.colJob.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colJob.Caption = "شغل"
        Me.colJob.FieldName = "Job"
        Me.colJob.Name = "colJob"
        Me.colJob.Visible = True
        Me.colJob.VisibleIndex = 14
        '
        'colContractStartDate
        '
        Me.colContractStartDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colContractStartDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colContractStartDate.Caption = "تاریخ شروع قرارداد"
        Me.colContractStartDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colContractStartDate.FieldName = "ContractStartDate"
        Me.colContractStartDate.Name = "colContractStartDate"
        Me.colContractStartDate.Visible = True
        Me.colContractStartDate.VisibleIndex = 15
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Mask.EditMask = "\d{4}/\d{2}/\d{2}"
        Me.RepositoryItemTextEdit1.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'colContractEndDate
        '
        Me.colContractEndDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colContractEndDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colContractEndDate.Caption = "تاریخ پایان قرارداد"
        Me.colContractEndDate.ColumnEdit = Me.RepositoryItemTextEdit1
        Me.colContractEndDate.FieldName = "ContractEndDate"
        Me.colContractEndDate.Name = "colContractEndDate"
        Me.colContractEndDate.Visible = True
        Me.colContractEndDate.VisibleIndex = 16
        '
        'colComment
        '
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = "توضیحات"
        Me.colComment.FieldName = "Comment"
        Me.colComment.Name = "colComment"
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 17
        '
        'colStatus
        '
        Me.colStatus.AppearanceHeader.Options.UseTextOptions = True
        Me.colStatus.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStatus.Caption = "وضعیت"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.MaxWidth = 200
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        Me.colStatus.OptionsColumn.ReadOnly = True
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 4
        Me.colStatus.Width = 150
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(12, 497)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 38
        Me.btnClose.Text = "بستن"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.Location = New System.Drawing.Point(867, 497)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(98, 38)
        Me.btnSaveChanges.StyleController = Me.LayoutControl1
        Me.btnSaveChanges.TabIndex = 35
        Me.btnSaveChanges.Text = "ذخیره"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.lciDocuments})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1087, 547)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdPeople
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1067, 485)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnAddNewPerson
        Me.LayoutControlItem2.Location = New System.Drawing.Point(957, 485)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(110, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(110, 42)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnSaveChanges
        Me.LayoutControlItem3.Location = New System.Drawing.Point(855, 485)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(102, 42)
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnClose
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 485)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(85, 485)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(630, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciDocuments
        '
        Me.lciDocuments.Control = Me.btnDocuments
        Me.lciDocuments.Location = New System.Drawing.Point(715, 485)
        Me.lciDocuments.MinSize = New System.Drawing.Size(140, 30)
        Me.lciDocuments.Name = "lciDocuments"
        Me.lciDocuments.Size = New System.Drawing.Size(140, 42)
        Me.lciDocuments.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciDocuments.TextSize = New System.Drawing.Size(0, 0)
        Me.lciDocuments.TextVisible = False
        '
        'FlyoutPanel1
        '
        Me.FlyoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlyoutPanel1.Location = New System.Drawing.Point(58, 238)
        Me.FlyoutPanel1.Name = "FlyoutPanel1"
        Me.FlyoutPanel1.Options.CloseOnOuterClick = True
        Me.FlyoutPanel1.OwnerControl = Me
        Me.FlyoutPanel1.Size = New System.Drawing.Size(751, 40)
        Me.FlyoutPanel1.TabIndex = 88
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("B Nazanin", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Green
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(751, 40)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "اطلاعات با موفقیت ذخیره شد"
        '
        'mngPeople
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1125, 547)
        Me.Controls.Add(Me.FlyoutPanel1)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.hideContainerRight)
        Me.MinimizeBox = False
        Me.Name = "mngPeople"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اشخاص / کاربران"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.chkAutoSaveChanges.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarAndDockingController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.grdPeople, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewPeople, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDocuments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlyoutPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlyoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents BarAndDockingController1 As DevExpress.XtraBars.BarAndDockingController
    Friend WithEvents btnAddNewPerson As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BtnDeletePerson As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdPeople As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewPeople As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobile1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCredit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPassword As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colemail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobile2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmergencyPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmergencyMobile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmergencyAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCodeMelli As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJob As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContractStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContractEndDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAutoSaveChanges As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colBankAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FlyoutPanel1 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnMerge As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnDocuments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciDocuments As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colPersonCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInitialCredit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnChangeInitialCredit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
End Class
