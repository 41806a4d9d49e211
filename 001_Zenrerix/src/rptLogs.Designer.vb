<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptLogs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptLogs))
        Me.PersianDatePicker1 = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePicker2 = New PersianDatePicker.PersianDatePicker()
        Me.btnList = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.cmbUserId = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbSection = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbAction = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.grdviewLogs = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSectionID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxSections = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colAction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxActions = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colActionDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActionTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBoxUsers = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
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
        CType(Me.cmbUserId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewLogs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxSections, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxActions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PersianDatePicker1
        '
        Me.PersianDatePicker1.EnterMoveNextControl = False
        Me.PersianDatePicker1.LoadEmpty = False
        Me.PersianDatePicker1.Location = New System.Drawing.Point(617, 148)
        Me.PersianDatePicker1.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker1.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker1.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker1.Name = "PersianDatePicker1"
        Me.PersianDatePicker1.ReadOnly = False
        Me.PersianDatePicker1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker1.Serial = ""
        Me.PersianDatePicker1.Size = New System.Drawing.Size(205, 30)
        Me.PersianDatePicker1.TabIndex = 0
        '
        'PersianDatePicker2
        '
        Me.PersianDatePicker2.EnterMoveNextControl = False
        Me.PersianDatePicker2.LoadEmpty = False
        Me.PersianDatePicker2.Location = New System.Drawing.Point(617, 182)
        Me.PersianDatePicker2.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePicker2.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePicker2.MinimumSize = New System.Drawing.Size(126, 30)
        Me.PersianDatePicker2.Name = "PersianDatePicker2"
        Me.PersianDatePicker2.ReadOnly = False
        Me.PersianDatePicker2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePicker2.Serial = ""
        Me.PersianDatePicker2.Size = New System.Drawing.Size(206, 30)
        Me.PersianDatePicker2.TabIndex = 1
        '
        'btnList
        '
        Me.btnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnList.Image = CType(resources.GetObject("btnList.Image"), System.Drawing.Image)
        Me.btnList.Location = New System.Drawing.Point(612, 221)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(227, 38)
        Me.btnList.StyleController = Me.LayoutControl1
        Me.btnList.TabIndex = 5
        Me.btnList.Text = "نمایش"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.cmbUserId)
        Me.LayoutControl1.Controls.Add(Me.cmbSection)
        Me.LayoutControl1.Controls.Add(Me.cmbAction)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.btnList)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker1)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePicker2)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(844, 542)
        Me.LayoutControl1.TabIndex = 47
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject("DropDownButtonPrint.Image"), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(612, 263)
        Me.DropDownButtonPrint.Name = "DropDownButtonPrint"
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(227, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 110
        Me.DropDownButtonPrint.Text = "چاپ"
        '
        'cmbUserId
        '
        Me.cmbUserId.EditValue = -1
        Me.cmbUserId.Location = New System.Drawing.Point(612, 21)
        Me.cmbUserId.Name = "cmbUserId"
        Me.cmbUserId.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUserId.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("...", -1, -1)})
        Me.cmbUserId.Size = New System.Drawing.Size(227, 20)
        Me.cmbUserId.StyleController = Me.LayoutControl1
        Me.cmbUserId.TabIndex = 93
        '
        'cmbSection
        '
        Me.cmbSection.EditValue = CType(0, Byte)
        Me.cmbSection.Location = New System.Drawing.Point(612, 61)
        Me.cmbSection.Name = "cmbSection"
        Me.cmbSection.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSection.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("...", CType(0, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("82 - صفحه ورود", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("100 - صفحه اصلی برنامه", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("101 - گزارشات", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("102 - ابزارها", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("200 - افراد - لیست", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("201 - افراد - اطلاعات فردی", CType(6, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("202 - دروس فرد", CType(7, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("203 - محل تدریس فرد", CType(8, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("205 - مرخصی ها", CType(9, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("207 - مرخصی واگذار شده به دیگران", CType(10, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("208 - پاداش ها", CType(11, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("209 - ارتقاء", CType(12, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("209 - ارتقاء", CType(13, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("204 - مالکیت ها", CType(14, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("206 - افراد - شرح خدمات گذشته", CType(15, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("211 - اطلاعات ثبنام", CType(16, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("214 - محل سکونت", CType(17, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("210 - تسهیلات", CType(18, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("219 - تخلفات", CType(19, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("302 - اقساط", CType(20, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("303 - وضعیت فرد", CType(21, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("305 - اقساط فرد", CType(22, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("306 - مرخصی فرد", CType(23, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("307 - مرخصی واگداشنده به دیگران", CType(24, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("201 - افراد - ثبت درس جدید", CType(25, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("211 - اطلاعات ثبنام گذشته", CType(26, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("308 - لیست مرخصی", CType(27, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("320 - لیست تخلفات", CType(28, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1001 - کاربران", CType(29, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1002 - مراکز آموزشی", CType(30, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1003 - اماکن", CType(31, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("10004 - ترم ها", CType(32, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1005 - واحدهای خاص دانشگاهی", CType(33, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1006 - دروس", CType(34, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1007 - ظرفیت های تدریس", CType(35, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1008 - اصلاح دروس", CType(36, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("330 - ریزحساب گروه", CType(37, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1009 - ردیف بندی", CType(38, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1010 - تقویم وقایع", CType(39, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1011 - بارم بندی نقره", CType(40, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1012 - بارم بندی طلا", CType(41, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1013 - ردیف بندی حقوق", CType(42, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1014 - نحوه استخدام", CType(43, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1015 - نوع مرخصی", CType(44, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1016 - کار فن آوری", CType(45, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1017 - موضوع مقاله", CType(46, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1018 - گروه تخلف", CType(47, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1019 - پست سازمانی", CType(48, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2001 - وبسایت گزارشات مرکزی/ اطلاعات فردی", CType(49, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2002 - وبسایت گزارشات مرکزی/ آمار", CType(50, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2003 - وبسایت گزارشات پست/ اطلاعات فردی", CType(51, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2004 - وبسایت گزارشات پست/ آمار", CType(52, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2005 - وبسایت گزارشات مالی/ اطلاعات فردی", CType(53, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2006 - وبسایت گزارشات مالی/ آمار", CType(54, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2007- وبسایت گزارشات رییس دانشکده/ آمار", CType(55, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2008- وبسایت گزارشات رییس دانشکده/ اطلاعات فردی", CType(56, Byte), -1)})
        Me.cmbSection.Size = New System.Drawing.Size(227, 20)
        Me.cmbSection.StyleController = Me.LayoutControl1
        Me.cmbSection.TabIndex = 93
        '
        'cmbAction
        '
        Me.cmbAction.EditValue = CType(0, Byte)
        Me.cmbAction.Location = New System.Drawing.Point(612, 101)
        Me.cmbAction.Name = "cmbAction"
        Me.cmbAction.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAction.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("...", CType(0, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ورود", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("خروج", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ثبت", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ثبت و نمایش", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ویرایش", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("حذف", CType(6, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بازگشت", CType(7, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بایگانی", CType(8, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("خروجی اکسل", CType(9, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("واگذار کردن مرخصی", CType(10, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("لغو واگذار کردن مرخصی", CType(11, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تغییر انتساب گروه", CType(12, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("به روز رسانی عکس", CType(13, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ترفیع", CType(14, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", CType(15, Byte), -1)})
        Me.cmbAction.Size = New System.Drawing.Size(227, 20)
        Me.cmbAction.StyleController = Me.LayoutControl1
        Me.cmbAction.TabIndex = 92
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(612, 499)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(227, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "بازگشت"
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdResult.DataMember = "Table"
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = "اولین"
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = "آخرین"
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = "بعدی"
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = "بعدی (بالا)"
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = "قبلی"
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = "قبلی (بالا)"
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = "رکورد {0} از {1}"
        Me.grdResult.Location = New System.Drawing.Point(5, 5)
        Me.grdResult.MainView = Me.grdviewLogs
        Me.grdResult.Name = "grdResult"
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxUsers, Me.RepositoryItemImageComboBoxActions, Me.RepositoryItemImageComboBoxSections})
        Me.grdResult.Size = New System.Drawing.Size(603, 532)
        Me.grdResult.TabIndex = 7
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewLogs})
        '
        'grdviewLogs
        '
        Me.grdviewLogs.AppearancePrint.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewLogs.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.grdviewLogs.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.grdviewLogs.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewLogs.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewLogs.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.grdviewLogs.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.grdviewLogs.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grdviewLogs.AppearancePrint.Row.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdviewLogs.AppearancePrint.Row.Options.UseFont = True
        Me.grdviewLogs.AppearancePrint.Row.Options.UseTextOptions = True
        Me.grdviewLogs.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewLogs.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colItemID, Me.colSectionID, Me.colAction, Me.colActionDate, Me.colActionTime, Me.colUserID, Me.colDescription})
        Me.grdviewLogs.GridControl = Me.grdResult
        Me.grdviewLogs.Name = "grdviewLogs"
        Me.grdviewLogs.OptionsFind.AlwaysVisible = True
        Me.grdviewLogs.OptionsFind.FindNullPrompt = "جستجو"
        Me.grdviewLogs.OptionsFind.ShowCloseButton = False
        Me.grdviewLogs.OptionsNavigation.AutoFocusNewRow = True
        Me.grdviewLogs.OptionsPrint.PrintDetails = True
        Me.grdviewLogs.OptionsPrint.PrintFilterInfo = True
        Me.grdviewLogs.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdviewLogs.OptionsView.EnableAppearanceEvenRow = True
        Me.grdviewLogs.OptionsView.EnableAppearanceOddRow = True
        Me.grdviewLogs.OptionsView.RowAutoHeight = True
        Me.grdviewLogs.OptionsView.ShowFooter = True
        Me.grdviewLogs.OptionsView.ShowGroupPanel = False
        Me.grdviewLogs.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colActionDate, DevExpress.Data.ColumnSortOrder.Descending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colActionTime, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.grdviewLogs.ViewCaption = "لیست"
        '
        'colID
        '
        Me.colID.Caption = "شناسه"
        Me.colID.FieldName = "شناسه"
        Me.colID.Name = "کد"
        Me.colID.OptionsColumn.AllowEdit = False
        '
        'colItemID
        '
        Me.colItemID.AppearanceCell.Options.UseTextOptions = True
        Me.colItemID.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colItemID.AppearanceHeader.Options.UseTextOptions = True
        Me.colItemID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colItemID.Caption = "شماره پرونده"
        Me.colItemID.FieldName = "شناسه سابقه"
        Me.colItemID.MaxWidth = 100
        Me.colItemID.MinWidth = 100
        Me.colItemID.Name = "شناسه سابقه"
        Me.colItemID.OptionsColumn.AllowEdit = False
        Me.colItemID.OptionsColumn.AllowFocus = False
        Me.colItemID.OptionsColumn.ReadOnly = True
        Me.colItemID.Visible = True
        Me.colItemID.VisibleIndex = 5
        Me.colItemID.Width = 100
        '
        'colSectionID
        '
        Me.colSectionID.AppearanceHeader.Options.UseTextOptions = True
        Me.colSectionID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSectionID.Caption = "قسمت"
        Me.colSectionID.ColumnEdit = Me.RepositoryItemImageComboBoxSections
        Me.colSectionID.FieldName = "SectionID"
        Me.colSectionID.MaxWidth = 300
        Me.colSectionID.MinWidth = 84
        Me.colSectionID.Name = "Lsid"
        Me.colSectionID.OptionsColumn.AllowEdit = False
        Me.colSectionID.OptionsColumn.AllowFocus = False
        Me.colSectionID.OptionsColumn.ReadOnly = True
        Me.colSectionID.Visible = True
        Me.colSectionID.VisibleIndex = 1
        Me.colSectionID.Width = 84
        '
        'RepositoryItemImageComboBoxSections
        '
        Me.RepositoryItemImageComboBoxSections.AutoHeight = False
        Me.RepositoryItemImageComboBoxSections.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxSections.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("82 - صفحه ورود", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("100 - صفحه اصلی برنامه", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("101 - گزارشات", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("102 - ابزارها", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("200 - افراد - لیست", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("201 - افراد - اطلاعات فردی", CType(6, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("202 - دروس فرد", CType(7, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("203 - محل تدریس فرد", CType(8, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("205 - مرخصی ها", CType(9, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("207 - مرخصی واگذار شده به دیگران", CType(10, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("208 - پاداش ها", CType(11, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("209 - ارتقاء", CType(12, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("209 - ارتقاء", CType(13, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("204 - مالکیت ها", CType(14, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("206 - افراد - شرح خدمات گذشته", CType(15, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("211 - اطلاعات ثبنام", CType(16, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("214 - محل سکونت", CType(17, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("210 - تسهیلات", CType(18, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("219 - تخلفات", CType(19, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("302 - اقساط", CType(20, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("303 - وضعیت فرد", CType(21, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("305 - اقساط فرد", CType(22, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("306 - مرخصی فرد", CType(23, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("307 - مرخصی واگداشنده به دیگران", CType(24, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("201 - افراد - ثبت درس جدید", CType(25, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("211 - اطلاعات ثبنام گذشته", CType(26, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("308 - لیست مرخصی", CType(27, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("320 - لیست تخلفات", CType(28, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1001 - کاربران", CType(29, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1002 - مراکز آموزشی", CType(30, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1003 - اماکن", CType(31, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("10004 - ترم ها", CType(32, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1005 - واحدهای خاص دانشگاهی", CType(33, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1006 - دروس", CType(34, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1007 - ظرفیت های تدریس", CType(35, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1008 - اصلاح دروس", CType(36, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("330 - ریزحساب گروه", CType(37, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1009 - ردیف بندی", CType(38, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1010 - تقویم وقایع", CType(39, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1011 - بارم بندی نقره", CType(40, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1012 - بارم بندی طلا", CType(41, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1013 - ردیف بندی حقوق", CType(42, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1014 - نحوه استخدام", CType(43, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1015 - نوع مرخصی", CType(44, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1016 - کار فن آوری", CType(45, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1017 - موضوع مقاله", CType(46, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1018 - گروه تخلف", CType(47, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("1019 - پست سازمانی", CType(48, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2001 - وبسایت گزارشات مرکزی/ اطلاعات فردی", CType(49, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2002 - وبسایت گزارشات مرکزی/ آمار", CType(50, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2003 - وبسایت گزارشات پست/ اطلاعات فردی", CType(51, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2004 - وبسایت گزارشات پست/ آمار", CType(52, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2005 - وبسایت گزارشات مالی/ اطلاعات فردی", CType(53, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2006 - وبسایت گزارشات مالی/ آمار", CType(54, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2007- وبسایت گزارشات رییس دانشکده/ آمار", CType(55, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("2008- وبسایت گزارشات رییس دانشکده/ اطلاعات فردی", CType(56, Byte), -1)})
        Me.RepositoryItemImageComboBoxSections.Name = "RepositoryItemImageComboBoxSections"
        '
        'colAction
        '
        Me.colAction.AppearanceHeader.Options.UseTextOptions = True
        Me.colAction.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAction.Caption = "عملیات"
        Me.colAction.ColumnEdit = Me.RepositoryItemImageComboBoxActions
        Me.colAction.FieldName = "نوع عملیات"
        Me.colAction.MaxWidth = 200
        Me.colAction.MinWidth = 100
        Me.colAction.Name = "عملیات"
        Me.colAction.OptionsColumn.AllowEdit = False
        Me.colAction.OptionsColumn.AllowFocus = False
        Me.colAction.OptionsColumn.ReadOnly = True
        Me.colAction.Visible = True
        Me.colAction.VisibleIndex = 2
        Me.colAction.Width = 100
        '
        'RepositoryItemImageComboBoxActions
        '
        Me.RepositoryItemImageComboBoxActions.AutoHeight = False
        Me.RepositoryItemImageComboBoxActions.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxActions.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ورود", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("خروج", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ثبت", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ثبت و نمایش", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ویرایش", CType(5, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("حذف", CType(6, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بازگشت", CType(7, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("بایگانی", CType(8, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("خروجی اکسل", CType(9, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("واگذار کردن مرخصی", CType(10, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("لغو واگذار کردن مرخصی", CType(11, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("تغییر انتساب گروه", CType(12, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("به روز رسانی عکس", CType(13, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("ترفیع", CType(14, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", CType(15, Byte), -1)})
        Me.RepositoryItemImageComboBoxActions.Name = "RepositoryItemImageComboBoxActions"
        '
        'colActionDate
        '
        Me.colActionDate.AppearanceCell.Options.UseTextOptions = True
        Me.colActionDate.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colActionDate.AppearanceHeader.Options.UseTextOptions = True
        Me.colActionDate.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colActionDate.Caption = "تاریخ"
        Me.colActionDate.FieldName = "LogDate"
        Me.colActionDate.MaxWidth = 100
        Me.colActionDate.MinWidth = 100
        Me.colActionDate.Name = "LogDate"
        Me.colActionDate.OptionsColumn.AllowEdit = False
        Me.colActionDate.OptionsColumn.AllowFocus = False
        Me.colActionDate.OptionsColumn.ReadOnly = True
        Me.colActionDate.Visible = True
        Me.colActionDate.VisibleIndex = 3
        Me.colActionDate.Width = 100
        '
        'colActionTime
        '
        Me.colActionTime.AppearanceHeader.Options.UseTextOptions = True
        Me.colActionTime.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colActionTime.Caption = "ساعت"
        Me.colActionTime.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colActionTime.FieldName = "زمان رکورد"
        Me.colActionTime.MaxWidth = 90
        Me.colActionTime.MinWidth = 90
        Me.colActionTime.Name = "زمان رکورد"
        Me.colActionTime.OptionsColumn.AllowEdit = False
        Me.colActionTime.OptionsColumn.AllowFocus = False
        Me.colActionTime.OptionsColumn.ReadOnly = True
        Me.colActionTime.Visible = True
        Me.colActionTime.VisibleIndex = 4
        Me.colActionTime.Width = 90
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'colUserID
        '
        Me.colUserID.AppearanceHeader.Options.UseTextOptions = True
        Me.colUserID.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUserID.Caption = "کاربر"
        Me.colUserID.ColumnEdit = Me.RepositoryItemImageComboBoxUsers
        Me.colUserID.FieldName = "شناسه کاربر"
        Me.colUserID.MaxWidth = 300
        Me.colUserID.MinWidth = 80
        Me.colUserID.Name = "کاربر"
        Me.colUserID.OptionsColumn.AllowEdit = False
        Me.colUserID.OptionsColumn.AllowFocus = False
        Me.colUserID.OptionsColumn.ReadOnly = True
        Me.colUserID.Visible = True
        Me.colUserID.VisibleIndex = 0
        Me.colUserID.Width = 80
        '
        'RepositoryItemImageComboBoxUsers
        '
        Me.RepositoryItemImageComboBoxUsers.AutoHeight = False
        Me.RepositoryItemImageComboBoxUsers.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxUsers.Name = "RepositoryItemImageComboBoxUsers"
        '
        'colDescription
        '
        Me.colDescription.Caption = "توضیحات"
        Me.colDescription.FieldName = "توضیحات"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.OptionsColumn.AllowFocus = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 6
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlItem1, Me.EmptySpaceItem2, Me.LayoutControlItem12, Me.LayoutControlItem11, Me.LayoutControlItem3, Me.LayoutControlItem6, Me.LayoutControlItem2, Me.LayoutControlItem7})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(844, 542)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "بازه زمانی ارسال شده ها"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem4})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(607, 120)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(231, 96)
        Me.LayoutControlGroup2.Text = "بازه زمانی ارسال شده ها"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.PersianDatePicker1
        Me.LayoutControlItem5.CustomizationFormText = "از تاریخ"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "li date"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(221, 34)
        Me.LayoutControlItem5.Text = "از تاریخ"
        Me.LayoutControlItem5.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem5.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(7, 13)
        Me.LayoutControlItem5.TextToControlDistance = 5
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.PersianDatePicker2
        Me.LayoutControlItem4.CustomizationFormText = "تا تاریخ"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 34)
        Me.LayoutControlItem4.Name = "Layoutgdfg"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(221, 34)
        Me.LayoutControlItem4.Text = "تا تاریخ"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem4.TextLocation = DevExpress.Utils.Locations.Left
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(6, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnList
        Me.LayoutControlItem1.CustomizationFormText = "اعمال"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(607, 216)
        Me.LayoutControlItem1.Name = "اعمال"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(231, 42)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(607, 300)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(231, 0)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(231, 10)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(231, 194)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnClose
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(607, 494)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(231, 42)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.grdResult
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(607, 536)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.cmbAction
        Me.LayoutControlItem3.Location = New System.Drawing.Point(607, 80)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(231, 40)
        Me.LayoutControlItem3.Text = "عملیات"
        Me.LayoutControlItem3.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(24, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.cmbUserId
        Me.LayoutControlItem6.Location = New System.Drawing.Point(607, 0)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(231, 40)
        Me.LayoutControlItem6.Text = "کاربر*"
        Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(24, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.cmbSection
        Me.LayoutControlItem2.Location = New System.Drawing.Point(607, 40)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(231, 40)
        Me.LayoutControlItem2.Text = "قسمت"
        Me.LayoutControlItem2.TextLocation = DevExpress.Utils.Locations.Top
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(24, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem7.Location = New System.Drawing.Point(607, 258)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(231, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "AttendanceChartRpt.Xlsx"
        Me.SaveFileDialog1.Filter = "*.Xls|*.Xls|*.Xlsx|*.Xlsx"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(844, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 542)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(844, 0)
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
        Me.barDockControlRight.Location = New System.Drawing.Point(844, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 542)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = "چاپ گزارش"
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = "BarButtonItemPrintGrid"
        '
        'rptLogs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(844, 542)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(742, 580)
        Me.Name = "rptLogs"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "گزارش سابقه تغییرات"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbUserId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewLogs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxSections, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxActions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PersianDatePicker1 As PersianDatePicker.PersianDatePicker
    Friend WithEvents PersianDatePicker2 As PersianDatePicker.PersianDatePicker
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewLogs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSectionID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActionDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActionTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemImageComboBoxUsers As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbUserId As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbSection As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbAction As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBoxActions As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemImageComboBoxSections As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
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
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
End Class
