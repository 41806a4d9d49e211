<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptYearlyDuesReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rptYearlyDuesReport))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue4 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule5 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue5 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule6 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue6 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule7 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue7 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule8 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue8 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule9 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue9 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule10 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue10 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule11 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue11 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule12 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue12 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule13 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue13 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule14 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue14 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule15 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue15 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule16 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue16 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule17 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue17 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule18 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue18 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule19 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue19 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule20 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue20 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule21 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue21 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule22 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue22 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule23 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue23 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule24 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue24 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colM01 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM02 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM03 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM04 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM05 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM06 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM07 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM08 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM09 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM11Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.DropDownButtonPrint = New DevExpress.XtraEditors.DropDownButton()
        Me.MultiDuesKindSelector1 = New Zenrerix.MultiDuesKindSelector()
        Me.GroupSelector1 = New Zenrerix.GroupSelector()
        Me.cmbYears = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.grdResult = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM01Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM02Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM03Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM04Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM05Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM06Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM07Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM08Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM09Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM10Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colM12Paid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.RepositoryItemImageComboBoxGroups = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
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
        CType(Me.cmbYears.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colM01
        '
        Me.colM01.AppearanceCell.Options.UseTextOptions = True
        Me.colM01.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM01.Caption = A.i.hh(130027)
        Me.colM01.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM01.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM01.FieldName = A.i.hh(130042)
        Me.colM01.Name = A.i.hh(130049)
        Me.colM01.OptionsColumn.AllowEdit = False
        Me.colM01.OptionsColumn.AllowFocus = False
        Me.colM01.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM01.OptionsColumn.ReadOnly = True
        Me.colM01.Visible = True
        Me.colM01.VisibleIndex = 2
        Me.colM01.Width = 76
        '
        'colM02
        '
        Me.colM02.AppearanceCell.Options.UseTextOptions = True
        Me.colM02.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM02.Caption = A.i.hh(130062)
        Me.colM02.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM02.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM02.FieldName = A.i.hh(130079)
        Me.colM02.Name = A.i.hh(130086)
        Me.colM02.OptionsColumn.AllowEdit = False
        Me.colM02.OptionsColumn.AllowFocus = False
        Me.colM02.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM02.OptionsColumn.ReadOnly = True
        Me.colM02.Visible = True
        Me.colM02.VisibleIndex = 3
        Me.colM02.Width = 82
        '
        'colM03
        '
        Me.colM03.AppearanceCell.Options.UseTextOptions = True
        Me.colM03.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM03.Caption = A.i.hh(42772)
        Me.colM03.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM03.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM03.FieldName = A.i.hh(130099)
        Me.colM03.Name = A.i.hh(130106)
        Me.colM03.OptionsColumn.AllowEdit = False
        Me.colM03.OptionsColumn.AllowFocus = False
        Me.colM03.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM03.OptionsColumn.ReadOnly = True
        Me.colM03.Visible = True
        Me.colM03.VisibleIndex = 4
        '
        'colM04
        '
        Me.colM04.AppearanceCell.Options.UseTextOptions = True
        Me.colM04.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM04.Caption = A.i.hh(130119)
        Me.colM04.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM04.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM04.FieldName = A.i.hh(130126)
        Me.colM04.Name = A.i.hh(130133)
        Me.colM04.OptionsColumn.AllowEdit = False
        Me.colM04.OptionsColumn.AllowFocus = False
        Me.colM04.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM04.OptionsColumn.ReadOnly = True
        Me.colM04.Visible = True
        Me.colM04.VisibleIndex = 5
        Me.colM04.Width = 58
        '
        'colM05
        '
        Me.colM05.AppearanceCell.Options.UseTextOptions = True
        Me.colM05.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM05.Caption = A.i.hh(42790)
        Me.colM05.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM05.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM05.FieldName = A.i.hh(130146)
        Me.colM05.Name = A.i.hh(130153)
        Me.colM05.OptionsColumn.AllowEdit = False
        Me.colM05.OptionsColumn.AllowFocus = False
        Me.colM05.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM05.OptionsColumn.ReadOnly = True
        Me.colM05.Visible = True
        Me.colM05.VisibleIndex = 6
        Me.colM05.Width = 76
        '
        'colM06
        '
        Me.colM06.AppearanceCell.Options.UseTextOptions = True
        Me.colM06.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM06.Caption = A.i.hh(130166)
        Me.colM06.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM06.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM06.FieldName = A.i.hh(130179)
        Me.colM06.Name = A.i.hh(130186)
        Me.colM06.OptionsColumn.AllowEdit = False
        Me.colM06.OptionsColumn.AllowFocus = False
        Me.colM06.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM06.OptionsColumn.ReadOnly = True
        Me.colM06.Visible = True
        Me.colM06.VisibleIndex = 7
        Me.colM06.Width = 64
        '
        'colM07
        '
        Me.colM07.AppearanceCell.Options.UseTextOptions = True
        Me.colM07.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM07.Caption = A.i.hh(42814)
        Me.colM07.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM07.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM07.FieldName = A.i.hh(130199)
        Me.colM07.Name = A.i.hh(130206)
        Me.colM07.OptionsColumn.AllowEdit = False
        Me.colM07.OptionsColumn.AllowFocus = False
        Me.colM07.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM07.OptionsColumn.ReadOnly = True
        Me.colM07.Visible = True
        Me.colM07.VisibleIndex = 8
        Me.colM07.Width = 69
        '
        'colM08
        '
        Me.colM08.AppearanceCell.Options.UseTextOptions = True
        Me.colM08.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM08.Caption = A.i.hh(42821)
        Me.colM08.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM08.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM08.FieldName = A.i.hh(130219)
        Me.colM08.Name = A.i.hh(130226)
        Me.colM08.OptionsColumn.AllowEdit = False
        Me.colM08.OptionsColumn.AllowFocus = False
        Me.colM08.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM08.OptionsColumn.ReadOnly = True
        Me.colM08.Visible = True
        Me.colM08.VisibleIndex = 9
        Me.colM08.Width = 61
        '
        'colM09
        '
        Me.colM09.AppearanceCell.Options.UseTextOptions = True
        Me.colM09.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM09.Caption = A.i.hh(42830)
        Me.colM09.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM09.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM09.FieldName = A.i.hh(130239)
        Me.colM09.Name = A.i.hh(130246)
        Me.colM09.OptionsColumn.AllowEdit = False
        Me.colM09.OptionsColumn.AllowFocus = False
        Me.colM09.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM09.OptionsColumn.ReadOnly = True
        Me.colM09.Visible = True
        Me.colM09.VisibleIndex = 10
        Me.colM09.Width = 48
        '
        'colM10
        '
        Me.colM10.AppearanceCell.Options.UseTextOptions = True
        Me.colM10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM10.Caption = A.i.hh(70367)
        Me.colM10.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM10.FieldName = A.i.hh(130259)
        Me.colM10.Name = A.i.hh(130266)
        Me.colM10.OptionsColumn.AllowEdit = False
        Me.colM10.OptionsColumn.AllowFocus = False
        Me.colM10.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM10.OptionsColumn.ReadOnly = True
        Me.colM10.Visible = True
        Me.colM10.VisibleIndex = 11
        Me.colM10.Width = 76
        '
        'colM11
        '
        Me.colM11.AppearanceCell.Options.UseTextOptions = True
        Me.colM11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM11.Caption = A.i.hh(42842)
        Me.colM11.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM11.FieldName = A.i.hh(130279)
        Me.colM11.Name = A.i.hh(130286)
        Me.colM11.OptionsColumn.AllowEdit = False
        Me.colM11.OptionsColumn.AllowFocus = False
        Me.colM11.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM11.OptionsColumn.ReadOnly = True
        Me.colM11.Visible = True
        Me.colM11.VisibleIndex = 12
        Me.colM11.Width = 54
        '
        'colM12
        '
        Me.colM12.AppearanceCell.Options.UseTextOptions = True
        Me.colM12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colM12.Caption = A.i.hh(42851)
        Me.colM12.DisplayFormat.FormatString = A.i.hh(5196)
        Me.colM12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colM12.FieldName = A.i.hh(130299)
        Me.colM12.Name = A.i.hh(130306)
        Me.colM12.OptionsColumn.AllowEdit = False
        Me.colM12.OptionsColumn.AllowFocus = False
        Me.colM12.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colM12.OptionsColumn.ReadOnly = True
        Me.colM12.Visible = True
        Me.colM12.VisibleIndex = 13
        Me.colM12.Width = 48
        '
        'colM11Paid
        '
        Me.colM11Paid.Caption = A.i.hh(130319)
        Me.colM11Paid.FieldName = A.i.hh(130344)
        Me.colM11Paid.Name = A.i.hh(130359)
        Me.colM11Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130344), A.i.hh(130380))})
        '
        'btnCalc
        '
        Me.btnCalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCalc.Image = CType(resources.GetObject(A.i.hh(82969)), System.Drawing.Image)
        Me.btnCalc.Location = New System.Drawing.Point(261, 5)
        Me.btnCalc.Name = A.i.hh(82996)
        Me.btnCalc.Size = New System.Drawing.Size(147, 38)
        Me.btnCalc.StyleController = Me.LayoutControl1
        Me.btnCalc.TabIndex = 3
        Me.btnCalc.Text = A.i.hh(74039)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.DropDownButtonPrint)
        Me.LayoutControl1.Controls.Add(Me.MultiDuesKindSelector1)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.cmbYears)
        Me.LayoutControl1.Controls.Add(Me.grdResult)
        Me.LayoutControl1.Controls.Add(Me.btnClose)
        Me.LayoutControl1.Controls.Add(Me.btnCalc)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = A.i.hh(75)
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(843, 282, 250, 350))
        Me.LayoutControl1.OptionsFocus.MoveFocusDirection = DevExpress.XtraLayout.MoveFocusDirection.DownThenAcross
        Me.LayoutControl1.OptionsFocus.MoveFocusRightToLeft = True
        Me.LayoutControl1.OptionsView.AllowHotTrack = True
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(967, 593)
        Me.LayoutControl1.TabIndex = 67
        Me.LayoutControl1.Text = A.i.hh(75)
        '
        'DropDownButtonPrint
        '
        Me.DropDownButtonPrint.DropDownControl = Me.PopupMenu1
        Me.DropDownButtonPrint.Image = CType(resources.GetObject(A.i.hh(73918)), System.Drawing.Image)
        Me.DropDownButtonPrint.Location = New System.Drawing.Point(813, 550)
        Me.DropDownButtonPrint.Name = A.i.hh(73969)
        Me.DropDownButtonPrint.Size = New System.Drawing.Size(149, 38)
        Me.DropDownButtonPrint.StyleController = Me.LayoutControl1
        Me.DropDownButtonPrint.TabIndex = 71
        Me.DropDownButtonPrint.Text = A.i.hh(15371)
        '
        'MultiDuesKindSelector1
        '
        Me.MultiDuesKindSelector1.Appearance.Font = New System.Drawing.Font(A.i.hh(17), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MultiDuesKindSelector1.Appearance.Options.UseFont = True
        Me.MultiDuesKindSelector1.Location = New System.Drawing.Point(412, 5)
        Me.MultiDuesKindSelector1.MinimumSize = New System.Drawing.Size(0, 28)
        Me.MultiDuesKindSelector1.Name = A.i.hh(77158)
        Me.MultiDuesKindSelector1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MultiDuesKindSelector1.Size = New System.Drawing.Size(184, 38)
        Me.MultiDuesKindSelector1.TabIndex = 68
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(649, 5)
        Me.GroupSelector1.Name = A.i.hh(11035)
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(135, 28)
        Me.GroupSelector1.TabIndex = 69
        '
        'cmbYears
        '
        Me.cmbYears.EditValue = ""
        Me.cmbYears.Location = New System.Drawing.Point(813, 5)
        Me.cmbYears.Name = A.i.hh(130405)
        Me.cmbYears.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbYears.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbYears.Size = New System.Drawing.Size(100, 20)
        Me.cmbYears.StyleController = Me.LayoutControl1
        Me.cmbYears.TabIndex = 68
        '
        'grdResult
        '
        Me.grdResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdResult.DataMember = A.i.hh(40167)
        Me.grdResult.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.grdResult.EmbeddedNavigator.Buttons.First.Hint = A.i.hh(3134)
        Me.grdResult.EmbeddedNavigator.Buttons.Last.Hint = A.i.hh(3157)
        Me.grdResult.EmbeddedNavigator.Buttons.Next.Hint = A.i.hh(3180)
        Me.grdResult.EmbeddedNavigator.Buttons.NextPage.Hint = A.i.hh(3189)
        Me.grdResult.EmbeddedNavigator.Buttons.Prev.Hint = A.i.hh(3208)
        Me.grdResult.EmbeddedNavigator.Buttons.PrevPage.Hint = A.i.hh(3217)
        Me.grdResult.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.grdResult.EmbeddedNavigator.TextStringFormat = A.i.hh(3243)
        Me.grdResult.Location = New System.Drawing.Point(5, 47)
        Me.grdResult.MainView = Me.GridView1
        Me.grdResult.Name = A.i.hh(74188)
        Me.grdResult.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1, Me.RepositoryItemImageComboBoxGroups})
        Me.grdResult.Size = New System.Drawing.Size(957, 469)
        Me.grdResult.TabIndex = 5
        Me.grdResult.UseEmbeddedNavigator = True
        Me.grdResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.FooterPanel.Font = New System.Drawing.Font(A.i.hh(17), 9.75!)
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.FooterPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.AppearancePrint.HeaderPanel.Font = New System.Drawing.Font(A.i.hh(17), 9.75!)
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseFont = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.AppearancePrint.Row.Font = New System.Drawing.Font(A.i.hh(17), 9.75!)
        Me.GridView1.AppearancePrint.Row.Options.UseFont = True
        Me.GridView1.AppearancePrint.Row.Options.UseTextOptions = True
        Me.GridView1.AppearancePrint.Row.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGroup, Me.colUnit, Me.colM01, Me.colM01Paid, Me.colM02, Me.colM02Paid, Me.colM03, Me.colM03Paid, Me.colM04, Me.colM04Paid, Me.colM05, Me.colM05Paid, Me.colM06, Me.colM06Paid, Me.colM07, Me.colM07Paid, Me.colM08, Me.colM08Paid, Me.colM09, Me.colM09Paid, Me.colM10, Me.colM10Paid, Me.colM11, Me.colM11Paid, Me.colM12, Me.colM12Paid, Me.colComment})
        GridFormatRule1.Column = Me.colM01
        GridFormatRule1.Name = A.i.hh(130422)
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = A.i.hh(130453)
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.Column = Me.colM01
        GridFormatRule2.Name = A.i.hh(130518)
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue2.Expression = A.i.hh(130551)
        GridFormatRule2.Rule = FormatConditionRuleValue2
        GridFormatRule3.Column = Me.colM02
        GridFormatRule3.Name = A.i.hh(130622)
        FormatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue3.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue3.Expression = A.i.hh(130653)
        GridFormatRule3.Rule = FormatConditionRuleValue3
        GridFormatRule4.Column = Me.colM02
        GridFormatRule4.Name = A.i.hh(130718)
        FormatConditionRuleValue4.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue4.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue4.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue4.Expression = A.i.hh(130751)
        GridFormatRule4.Rule = FormatConditionRuleValue4
        GridFormatRule5.Column = Me.colM03
        GridFormatRule5.Name = A.i.hh(130822)
        FormatConditionRuleValue5.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue5.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue5.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue5.Expression = A.i.hh(130853)
        GridFormatRule5.Rule = FormatConditionRuleValue5
        GridFormatRule6.Column = Me.colM03
        GridFormatRule6.Name = A.i.hh(130918)
        FormatConditionRuleValue6.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue6.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue6.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue6.Expression = A.i.hh(130951)
        GridFormatRule6.Rule = FormatConditionRuleValue6
        GridFormatRule7.Column = Me.colM04
        GridFormatRule7.Name = A.i.hh(131022)
        FormatConditionRuleValue7.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue7.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue7.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue7.Expression = A.i.hh(131053)
        GridFormatRule7.Rule = FormatConditionRuleValue7
        GridFormatRule8.Column = Me.colM04
        GridFormatRule8.Name = A.i.hh(131118)
        FormatConditionRuleValue8.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue8.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue8.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue8.Expression = A.i.hh(131151)
        GridFormatRule8.Rule = FormatConditionRuleValue8
        GridFormatRule9.Column = Me.colM05
        GridFormatRule9.Name = A.i.hh(131222)
        FormatConditionRuleValue9.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue9.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue9.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue9.Expression = A.i.hh(131253)
        GridFormatRule9.Rule = FormatConditionRuleValue9
        GridFormatRule10.Column = Me.colM05
        GridFormatRule10.Name = A.i.hh(131318)
        FormatConditionRuleValue10.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue10.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue10.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue10.Expression = A.i.hh(131351)
        GridFormatRule10.Rule = FormatConditionRuleValue10
        GridFormatRule11.Column = Me.colM06
        GridFormatRule11.Name = A.i.hh(131422)
        FormatConditionRuleValue11.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue11.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue11.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue11.Expression = A.i.hh(131453)
        GridFormatRule11.Rule = FormatConditionRuleValue11
        GridFormatRule12.Column = Me.colM06
        GridFormatRule12.Name = A.i.hh(131518)
        FormatConditionRuleValue12.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue12.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue12.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue12.Expression = A.i.hh(131551)
        GridFormatRule12.Rule = FormatConditionRuleValue12
        GridFormatRule13.Column = Me.colM07
        GridFormatRule13.Name = A.i.hh(131622)
        FormatConditionRuleValue13.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue13.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue13.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue13.Expression = A.i.hh(131653)
        GridFormatRule13.Rule = FormatConditionRuleValue13
        GridFormatRule14.Column = Me.colM07
        GridFormatRule14.Name = A.i.hh(131718)
        FormatConditionRuleValue14.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue14.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue14.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue14.Expression = A.i.hh(131751)
        GridFormatRule14.Rule = FormatConditionRuleValue14
        GridFormatRule15.Column = Me.colM08
        GridFormatRule15.Name = A.i.hh(131822)
        FormatConditionRuleValue15.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue15.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue15.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue15.Expression = A.i.hh(131853)
        GridFormatRule15.Rule = FormatConditionRuleValue15
        GridFormatRule16.Column = Me.colM08
        GridFormatRule16.Name = A.i.hh(131918)
        FormatConditionRuleValue16.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue16.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue16.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue16.Expression = A.i.hh(131951)
        GridFormatRule16.Rule = FormatConditionRuleValue16
        GridFormatRule17.Column = Me.colM09
        GridFormatRule17.Name = A.i.hh(132022)
        FormatConditionRuleValue17.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue17.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue17.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue17.Expression = A.i.hh(132053)
        GridFormatRule17.Rule = FormatConditionRuleValue17
        GridFormatRule18.Column = Me.colM09
        GridFormatRule18.Name = A.i.hh(132118)
        FormatConditionRuleValue18.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue18.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue18.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue18.Expression = A.i.hh(132151)
        GridFormatRule18.Rule = FormatConditionRuleValue18
        GridFormatRule19.Column = Me.colM10
        GridFormatRule19.Name = A.i.hh(132222)
        FormatConditionRuleValue19.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue19.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue19.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue19.Expression = A.i.hh(132253)
        GridFormatRule19.Rule = FormatConditionRuleValue19
        GridFormatRule20.Column = Me.colM10
        GridFormatRule20.Name = A.i.hh(132318)
        FormatConditionRuleValue20.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue20.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue20.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue20.Expression = A.i.hh(132351)
        GridFormatRule20.Rule = FormatConditionRuleValue20
        GridFormatRule21.Column = Me.colM11
        GridFormatRule21.Name = A.i.hh(132422)
        FormatConditionRuleValue21.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue21.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue21.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue21.Expression = A.i.hh(132453)
        GridFormatRule21.Rule = FormatConditionRuleValue21
        GridFormatRule22.Column = Me.colM11
        GridFormatRule22.Name = A.i.hh(132518)
        FormatConditionRuleValue22.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue22.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue22.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue22.Expression = A.i.hh(132551)
        GridFormatRule22.Rule = FormatConditionRuleValue22
        GridFormatRule23.Column = Me.colM12
        GridFormatRule23.Name = A.i.hh(132622)
        FormatConditionRuleValue23.Appearance.BackColor = System.Drawing.Color.LightGreen
        FormatConditionRuleValue23.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue23.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue23.Expression = A.i.hh(132653)
        GridFormatRule23.Rule = FormatConditionRuleValue23
        GridFormatRule24.Column = Me.colM12
        GridFormatRule24.Name = A.i.hh(132718)
        FormatConditionRuleValue24.Appearance.BackColor = System.Drawing.Color.Yellow
        FormatConditionRuleValue24.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue24.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue24.Expression = A.i.hh(132751)
        GridFormatRule24.Rule = FormatConditionRuleValue24
        Me.GridView1.FormatRules.Add(GridFormatRule1)
        Me.GridView1.FormatRules.Add(GridFormatRule2)
        Me.GridView1.FormatRules.Add(GridFormatRule3)
        Me.GridView1.FormatRules.Add(GridFormatRule4)
        Me.GridView1.FormatRules.Add(GridFormatRule5)
        Me.GridView1.FormatRules.Add(GridFormatRule6)
        Me.GridView1.FormatRules.Add(GridFormatRule7)
        Me.GridView1.FormatRules.Add(GridFormatRule8)
        Me.GridView1.FormatRules.Add(GridFormatRule9)
        Me.GridView1.FormatRules.Add(GridFormatRule10)
        Me.GridView1.FormatRules.Add(GridFormatRule11)
        Me.GridView1.FormatRules.Add(GridFormatRule12)
        Me.GridView1.FormatRules.Add(GridFormatRule13)
        Me.GridView1.FormatRules.Add(GridFormatRule14)
        Me.GridView1.FormatRules.Add(GridFormatRule15)
        Me.GridView1.FormatRules.Add(GridFormatRule16)
        Me.GridView1.FormatRules.Add(GridFormatRule17)
        Me.GridView1.FormatRules.Add(GridFormatRule18)
        Me.GridView1.FormatRules.Add(GridFormatRule19)
        Me.GridView1.FormatRules.Add(GridFormatRule20)
        Me.GridView1.FormatRules.Add(GridFormatRule21)
        Me.GridView1.FormatRules.Add(GridFormatRule22)
        Me.GridView1.FormatRules.Add(GridFormatRule23)
        Me.GridView1.FormatRules.Add(GridFormatRule24)
        Me.GridView1.GridControl = Me.grdResult
        Me.GridView1.Name = A.i.hh(16015)
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsFind.FindNullPrompt = A.i.hh(3339)
        Me.GridView1.OptionsFind.ShowCloseButton = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.PrintFilterInfo = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.RowAutoHeight = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colGroup, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUnit, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.GridView1.ViewCaption = A.i.hh(85775)
        '
        'colGroup
        '
        Me.colGroup.AppearanceCell.Options.UseTextOptions = True
        Me.colGroup.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colGroup.Caption = A.i.hh(450)
        Me.colGroup.FieldName = A.i.hh(4761)
        Me.colGroup.Name = A.i.hh(4780)
        Me.colGroup.OptionsColumn.AllowEdit = False
        Me.colGroup.OptionsColumn.AllowFocus = False
        Me.colGroup.OptionsColumn.ReadOnly = True
        Me.colGroup.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 0
        Me.colGroup.Width = 29
        '
        'colUnit
        '
        Me.colUnit.AppearanceCell.Options.UseTextOptions = True
        Me.colUnit.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colUnit.Caption = A.i.hh(5166)
        Me.colUnit.FieldName = A.i.hh(4806)
        Me.colUnit.Name = A.i.hh(75851)
        Me.colUnit.OptionsColumn.AllowEdit = False
        Me.colUnit.OptionsColumn.AllowFocus = False
        Me.colUnit.OptionsColumn.ReadOnly = True
        Me.colUnit.Visible = True
        Me.colUnit.VisibleIndex = 1
        Me.colUnit.Width = 66
        '
        'colM01Paid
        '
        Me.colM01Paid.Caption = A.i.hh(132822)
        Me.colM01Paid.FieldName = A.i.hh(132853)
        Me.colM01Paid.Name = A.i.hh(132868)
        Me.colM01Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(132853), A.i.hh(132889))})
        Me.colM01Paid.Width = 20
        '
        'colM02Paid
        '
        Me.colM02Paid.Caption = A.i.hh(132910)
        Me.colM02Paid.FieldName = A.i.hh(132943)
        Me.colM02Paid.Name = A.i.hh(132958)
        Me.colM02Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(132943), A.i.hh(130380))})
        Me.colM02Paid.Width = 20
        '
        'colM03Paid
        '
        Me.colM03Paid.Caption = A.i.hh(132979)
        Me.colM03Paid.FieldName = A.i.hh(133006)
        Me.colM03Paid.Name = A.i.hh(133021)
        Me.colM03Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(133006), A.i.hh(130380))})
        Me.colM03Paid.Width = 20
        '
        'colM04Paid
        '
        Me.colM04Paid.Caption = A.i.hh(133042)
        Me.colM04Paid.FieldName = A.i.hh(133065)
        Me.colM04Paid.Name = A.i.hh(133080)
        Me.colM04Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(133065), A.i.hh(130380))})
        Me.colM04Paid.Width = 20
        '
        'colM05Paid
        '
        Me.colM05Paid.Caption = A.i.hh(133101)
        Me.colM05Paid.FieldName = A.i.hh(133128)
        Me.colM05Paid.Name = A.i.hh(133143)
        Me.colM05Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(133128), A.i.hh(130380))})
        Me.colM05Paid.Width = 20
        '
        'colM06Paid
        '
        Me.colM06Paid.Caption = A.i.hh(133164)
        Me.colM06Paid.FieldName = A.i.hh(133193)
        Me.colM06Paid.Name = A.i.hh(133208)
        Me.colM06Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(133193), A.i.hh(130380))})
        Me.colM06Paid.Width = 20
        '
        'colM07Paid
        '
        Me.colM07Paid.Caption = A.i.hh(133229)
        Me.colM07Paid.FieldName = A.i.hh(133252)
        Me.colM07Paid.Name = A.i.hh(133267)
        Me.colM07Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(133252), A.i.hh(130380))})
        Me.colM07Paid.Width = 20
        '
        'colM08Paid
        '
        Me.colM08Paid.Caption = A.i.hh(133288)
        Me.colM08Paid.FieldName = A.i.hh(133313)
        Me.colM08Paid.Name = A.i.hh(133328)
        Me.colM08Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(133313), A.i.hh(130380))})
        Me.colM08Paid.Width = 20
        '
        'colM09Paid
        '
        Me.colM09Paid.Caption = A.i.hh(133349)
        Me.colM09Paid.FieldName = A.i.hh(133372)
        Me.colM09Paid.Name = A.i.hh(133387)
        Me.colM09Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(133372), A.i.hh(130380))})
        '
        'colM10Paid
        '
        Me.colM10Paid.Caption = A.i.hh(133408)
        Me.colM10Paid.FieldName = A.i.hh(133429)
        Me.colM10Paid.Name = A.i.hh(133444)
        Me.colM10Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(133429), A.i.hh(130380))})
        '
        'colM12Paid
        '
        Me.colM12Paid.Caption = A.i.hh(133465)
        Me.colM12Paid.FieldName = A.i.hh(133492)
        Me.colM12Paid.Name = A.i.hh(133507)
        Me.colM12Paid.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, A.i.hh(133492), A.i.hh(130380))})
        '
        'colComment
        '
        Me.colComment.AppearanceHeader.Options.UseTextOptions = True
        Me.colComment.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colComment.Caption = A.i.hh(133528)
        Me.colComment.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colComment.FieldName = A.i.hh(31107)
        Me.colComment.MinWidth = 50
        Me.colComment.Name = A.i.hh(31122)
        Me.colComment.OptionsColumn.AllowEdit = False
        Me.colComment.OptionsColumn.AllowFocus = False
        Me.colComment.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colComment.OptionsColumn.ReadOnly = True
        Me.colComment.Visible = True
        Me.colComment.VisibleIndex = 14
        Me.colComment.Width = 57
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = A.i.hh(37757)
        '
        'RepositoryItemImageComboBoxGroups
        '
        Me.RepositoryItemImageComboBoxGroups.AutoHeight = False
        Me.RepositoryItemImageComboBoxGroups.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBoxGroups.Name = A.i.hh(54732)
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Image = CType(resources.GetObject(A.i.hh(5850)), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(5, 550)
        Me.btnClose.Name = A.i.hh(5879)
        Me.btnClose.Size = New System.Drawing.Size(81, 38)
        Me.btnClose.StyleController = Me.LayoutControl1
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = A.i.hh(5896)
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = A.i.hh(8426)
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.EmptySpaceItem1, Me.LayoutControlItem4, Me.EmptySpaceItem3, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem5})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = A.i.hh(8426)
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(3, 3, 3, 3)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(967, 593)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClose
        Me.LayoutControlItem2.CustomizationFormText = A.i.hh(6713)
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 545)
        Me.LayoutControlItem2.Name = A.i.hh(6713)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(85, 42)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = A.i.hh(6750)
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 515)
        Me.EmptySpaceItem2.MaxSize = New System.Drawing.Size(191, 30)
        Me.EmptySpaceItem2.MinSize = New System.Drawing.Size(191, 30)
        Me.EmptySpaceItem2.Name = A.i.hh(6750)
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(961, 30)
        Me.EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.grdResult
        Me.LayoutControlItem1.CustomizationFormText = A.i.hh(566)
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 42)
        Me.LayoutControlItem1.Name = A.i.hh(566)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(961, 473)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(85, 545)
        Me.EmptySpaceItem1.Name = A.i.hh(6224)
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(723, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnCalc
        Me.LayoutControlItem4.CustomizationFormText = A.i.hh(8895)
        Me.LayoutControlItem4.Location = New System.Drawing.Point(256, 0)
        Me.LayoutControlItem4.Name = A.i.hh(8895)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(151, 42)
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem3.Name = A.i.hh(9899)
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(256, 42)
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.cmbYears
        Me.LayoutControlItem6.Location = New System.Drawing.Point(808, 0)
        Me.LayoutControlItem6.Name = A.i.hh(9047)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(153, 42)
        Me.LayoutControlItem6.Text = A.i.hh(43242)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(46, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.GroupSelector1
        Me.LayoutControlItem7.Location = New System.Drawing.Point(644, 0)
        Me.LayoutControlItem7.Name = A.i.hh(9774)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(164, 42)
        Me.LayoutControlItem7.Text = A.i.hh(450)
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(20, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.MultiDuesKindSelector1
        Me.LayoutControlItem8.Location = New System.Drawing.Point(407, 0)
        Me.LayoutControlItem8.Name = A.i.hh(10694)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(237, 42)
        Me.LayoutControlItem8.Text = A.i.hh(2236)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(46, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.DropDownButtonPrint
        Me.LayoutControlItem5.Location = New System.Drawing.Point(808, 545)
        Me.LayoutControlItem5.MaxSize = New System.Drawing.Size(153, 42)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(153, 42)
        Me.LayoutControlItem5.Name = A.i.hh(1405)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(153, 42)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = A.i.hh(133547)
        Me.SaveFileDialog1.Filter = A.i.hh(74872)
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
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 593)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(967, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 593)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(967, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 593)
        '
        'BarButtonItemPrintGrid
        '
        Me.BarButtonItemPrintGrid.Caption = A.i.hh(30300)
        Me.BarButtonItemPrintGrid.Id = 0
        Me.BarButtonItemPrintGrid.Name = A.i.hh(74917)
        '
        'BarButtonItemExport2Excel
        '
        Me.BarButtonItemExport2Excel.Caption = A.i.hh(74962)
        Me.BarButtonItemExport2Excel.Id = 1
        Me.BarButtonItemExport2Excel.Name = A.i.hh(74983)
        '
        'PopupMenu1
        '
        Me.PopupMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemExport2Excel)})
        Me.PopupMenu1.Manager = Me.BarManager1
        Me.PopupMenu1.Name = A.i.hh(75034)
        '
        'rptYearlyDuesReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(967, 593)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(790, 598)
        Me.Name = A.i.hh(133618)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = A.i.hh(133657)
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbYears.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCalc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemImageComboBoxGroups As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colComment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM01Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM02Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM03Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM04Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM05Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM06Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM07Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM08Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM09Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM10Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM11Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colM12Paid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbYears As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupSelector1 As Zenrerix.GroupSelector
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MultiDuesKindSelector1 As Zenrerix.MultiDuesKindSelector
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DropDownButtonPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarButtonItemPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemExport2Excel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
End Class
