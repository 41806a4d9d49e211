<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class widgetCostsAsPieChart
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(widgetCostsAsPieChart))
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesLabel2 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView2 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesView1 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim PieSeriesLabel1 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView1 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.cmbGroupBy = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbCostType = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnChangeType = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExpand = New DevExpress.XtraEditors.SimpleButton()
        Me.PersianDatePickerExpChartTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerExpChartFrom = New PersianDatePicker.PersianDatePicker()
        Me.btnPrintCostsChart = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefreshCostsChart = New DevExpress.XtraEditors.SimpleButton()
        Me.spnExpChartTopNCount = New DevExpress.XtraEditors.SpinEdit()
        Me.cmbCostsChart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciExpChartFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciExpChartTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lciPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciExpand = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ChartCosts = New DevExpress.XtraCharts.ChartControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cmbGroupBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCostType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnExpChartTopNCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCostsChart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciExpChartFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciExpChartTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciExpand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.cmbGroupBy)
        Me.LayoutControl1.Controls.Add(Me.cmbCostType)
        Me.LayoutControl1.Controls.Add(Me.btnChangeType)
        Me.LayoutControl1.Controls.Add(Me.btnExpand)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerExpChartTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerExpChartFrom)
        Me.LayoutControl1.Controls.Add(Me.btnPrintCostsChart)
        Me.LayoutControl1.Controls.Add(Me.btnRefreshCostsChart)
        Me.LayoutControl1.Controls.Add(Me.spnExpChartTopNCount)
        Me.LayoutControl1.Controls.Add(Me.cmbCostsChart)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(177, 354)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'cmbGroupBy
        '
        Me.cmbGroupBy.EditValue = "نوع"
        Me.cmbGroupBy.Location = New System.Drawing.Point(2, 118)
        Me.cmbGroupBy.Name = "cmbGroupBy"
        Me.cmbGroupBy.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroupBy.Properties.Items.AddRange(New Object() {"صورتحساب", "شخص دریافت کننده", "نوع"})
        Me.cmbGroupBy.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGroupBy.Size = New System.Drawing.Size(81, 20)
        Me.cmbGroupBy.StyleController = Me.LayoutControl1
        Me.cmbGroupBy.TabIndex = 70
        '
        'cmbCostType
        '
        Me.cmbCostType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCostType.EditValue = CType(0, Byte)
        Me.cmbCostType.Location = New System.Drawing.Point(2, 94)
        Me.cmbCostType.Name = "cmbCostType"
        Me.cmbCostType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCostType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه", CType(0, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("دستمزد", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("سود", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("خرید", 3, -1)})
        Me.cmbCostType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbCostType.Size = New System.Drawing.Size(124, 20)
        Me.cmbCostType.StyleController = Me.LayoutControl1
        Me.cmbCostType.TabIndex = 64
        '
        'btnChangeType
        '
        Me.btnChangeType.Image = CType(resources.GetObject("btnChangeType.Image"), System.Drawing.Image)
        Me.btnChangeType.Location = New System.Drawing.Point(2, 174)
        Me.btnChangeType.Name = "btnChangeType"
        Me.btnChangeType.Size = New System.Drawing.Size(28, 28)
        Me.btnChangeType.StyleController = Me.LayoutControl1
        Me.btnChangeType.TabIndex = 69
        Me.btnChangeType.ToolTip = "برگرداندن نموداره به حالت قبلی و ذخیره این حالت برای دفعات بعد"
        '
        'btnExpand
        '
        Me.btnExpand.Image = CType(resources.GetObject("btnExpand.Image"), System.Drawing.Image)
        Me.btnExpand.Location = New System.Drawing.Point(34, 174)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(28, 28)
        Me.btnExpand.StyleController = Me.LayoutControl1
        Me.btnExpand.TabIndex = 44
        Me.btnExpand.ToolTip = "بسط نمودار"
        '
        'PersianDatePickerExpChartTo
        '
        Me.PersianDatePickerExpChartTo.EnterMoveNextControl = False
        Me.PersianDatePickerExpChartTo.LoadEmpty = False
        Me.PersianDatePickerExpChartTo.Location = New System.Drawing.Point(2, 60)
        Me.PersianDatePickerExpChartTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerExpChartTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerExpChartTo.MinimumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerExpChartTo.Name = "PersianDatePickerExpChartTo"
        Me.PersianDatePickerExpChartTo.ReadOnly = False
        Me.PersianDatePickerExpChartTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerExpChartTo.Serial = "18650"
        Me.PersianDatePickerExpChartTo.Size = New System.Drawing.Size(162, 30)
        Me.PersianDatePickerExpChartTo.TabIndex = 67
        '
        'PersianDatePickerExpChartFrom
        '
        Me.PersianDatePickerExpChartFrom.EnterMoveNextControl = False
        Me.PersianDatePickerExpChartFrom.LoadEmpty = False
        Me.PersianDatePickerExpChartFrom.Location = New System.Drawing.Point(2, 26)
        Me.PersianDatePickerExpChartFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerExpChartFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerExpChartFrom.MinimumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerExpChartFrom.Name = "PersianDatePickerExpChartFrom"
        Me.PersianDatePickerExpChartFrom.ReadOnly = False
        Me.PersianDatePickerExpChartFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerExpChartFrom.Serial = "18650"
        Me.PersianDatePickerExpChartFrom.Size = New System.Drawing.Size(161, 30)
        Me.PersianDatePickerExpChartFrom.TabIndex = 66
        '
        'btnPrintCostsChart
        '
        Me.btnPrintCostsChart.Image = CType(resources.GetObject("btnPrintCostsChart.Image"), System.Drawing.Image)
        Me.btnPrintCostsChart.Location = New System.Drawing.Point(66, 174)
        Me.btnPrintCostsChart.Name = "btnPrintCostsChart"
        Me.btnPrintCostsChart.Size = New System.Drawing.Size(54, 28)
        Me.btnPrintCostsChart.StyleController = Me.LayoutControl1
        Me.btnPrintCostsChart.TabIndex = 38
        Me.btnPrintCostsChart.Text = "نمایش"
        '
        'btnRefreshCostsChart
        '
        Me.btnRefreshCostsChart.Image = CType(resources.GetObject("btnRefreshCostsChart.Image"), System.Drawing.Image)
        Me.btnRefreshCostsChart.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnRefreshCostsChart.Location = New System.Drawing.Point(124, 174)
        Me.btnRefreshCostsChart.Name = "btnRefreshCostsChart"
        Me.btnRefreshCostsChart.Size = New System.Drawing.Size(44, 28)
        Me.btnRefreshCostsChart.StyleController = Me.LayoutControl1
        Me.btnRefreshCostsChart.TabIndex = 37
        Me.btnRefreshCostsChart.ToolTip = "بازنشانی جستجو"
        '
        'spnExpChartTopNCount
        '
        Me.spnExpChartTopNCount.EditValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.spnExpChartTopNCount.Location = New System.Drawing.Point(2, 142)
        Me.spnExpChartTopNCount.Name = "spnExpChartTopNCount"
        Me.spnExpChartTopNCount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.spnExpChartTopNCount.Properties.Appearance.Options.UseFont = True
        Me.spnExpChartTopNCount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spnExpChartTopNCount.Properties.IsFloatValue = False
        Me.spnExpChartTopNCount.Properties.Mask.EditMask = "N00"
        Me.spnExpChartTopNCount.Properties.MaxValue = New Decimal(New Integer() {20, 0, 0, 0})
        Me.spnExpChartTopNCount.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.spnExpChartTopNCount.Size = New System.Drawing.Size(145, 28)
        Me.spnExpChartTopNCount.StyleController = Me.LayoutControl1
        Me.spnExpChartTopNCount.TabIndex = 36
        '
        'cmbCostsChart
        '
        Me.cmbCostsChart.EditValue = "ماه جاری"
        Me.cmbCostsChart.Location = New System.Drawing.Point(2, 2)
        Me.cmbCostsChart.Name = "cmbCostsChart"
        Me.cmbCostsChart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCostsChart.Properties.Items.AddRange(New Object() {"سال جاری", "ماه جاری", "سه ماهه چهارم", "سه ماهه سوم", "سه ماهه دوم", "سه ماهه اول"})
        Me.cmbCostsChart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCostsChart.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbCostsChart.Size = New System.Drawing.Size(123, 20)
        Me.cmbCostsChart.StyleController = Me.LayoutControl1
        Me.cmbCostsChart.TabIndex = 28
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.lciExpChartFrom, Me.lciExpChartTo, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.lciPrint, Me.lciExpand, Me.LayoutControlItem4, Me.LayoutControlItem3})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(177, 354)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.cmbCostsChart
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(177, 24)
        Me.LayoutControlItem1.Text = "مهم ترين هزينه ها"
        Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem1.TextLocation = DevExpress.Utils.Locations.Right
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(45, 13)
        Me.LayoutControlItem1.TextToControlDistance = 5
        '
        'lciExpChartFrom
        '
        Me.lciExpChartFrom.Control = Me.PersianDatePickerExpChartFrom
        Me.lciExpChartFrom.Location = New System.Drawing.Point(0, 24)
        Me.lciExpChartFrom.Name = "lciExpChartFrom"
        Me.lciExpChartFrom.Size = New System.Drawing.Size(177, 34)
        Me.lciExpChartFrom.Text = "از"
        Me.lciExpChartFrom.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciExpChartFrom.TextSize = New System.Drawing.Size(7, 13)
        Me.lciExpChartFrom.TextToControlDistance = 5
        Me.lciExpChartFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciExpChartTo
        '
        Me.lciExpChartTo.Control = Me.PersianDatePickerExpChartTo
        Me.lciExpChartTo.Location = New System.Drawing.Point(0, 58)
        Me.lciExpChartTo.Name = "lciExpChartTo"
        Me.lciExpChartTo.Size = New System.Drawing.Size(177, 34)
        Me.lciExpChartTo.Text = "تا"
        Me.lciExpChartTo.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciExpChartTo.TextSize = New System.Drawing.Size(6, 13)
        Me.lciExpChartTo.TextToControlDistance = 5
        Me.lciExpChartTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.cmbCostType
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 92)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(177, 24)
        Me.LayoutControlItem6.Text = "نوع هزينه"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(44, 13)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.cmbGroupBy
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 116)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(177, 24)
        Me.LayoutControlItem7.Text = "گروه بندی بر اساس"
        Me.LayoutControlItem7.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(87, 13)
        Me.LayoutControlItem7.TextToControlDistance = 5
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.spnExpChartTopNCount
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 140)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(177, 32)
        Me.LayoutControlItem2.Text = "نمایش"
        Me.LayoutControlItem2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(23, 13)
        Me.LayoutControlItem2.TextToControlDistance = 5
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 204)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(177, 150)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'lciPrint
        '
        Me.lciPrint.Control = Me.btnPrintCostsChart
        Me.lciPrint.Location = New System.Drawing.Point(64, 172)
        Me.lciPrint.MaxSize = New System.Drawing.Size(58, 32)
        Me.lciPrint.MinSize = New System.Drawing.Size(58, 32)
        Me.lciPrint.Name = "lciPrint"
        Me.lciPrint.Size = New System.Drawing.Size(58, 32)
        Me.lciPrint.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciPrint.TextSize = New System.Drawing.Size(0, 0)
        Me.lciPrint.TextVisible = False
        Me.lciPrint.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciExpand
        '
        Me.lciExpand.Control = Me.btnExpand
        Me.lciExpand.Location = New System.Drawing.Point(32, 172)
        Me.lciExpand.MaxSize = New System.Drawing.Size(32, 32)
        Me.lciExpand.MinSize = New System.Drawing.Size(28, 26)
        Me.lciExpand.Name = "lciExpand"
        Me.lciExpand.Size = New System.Drawing.Size(32, 32)
        Me.lciExpand.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciExpand.TextSize = New System.Drawing.Size(0, 0)
        Me.lciExpand.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnChangeType
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 172)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(32, 32)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(32, 32)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnRefreshCostsChart
        Me.LayoutControlItem3.Location = New System.Drawing.Point(122, 172)
        Me.LayoutControlItem3.MaxSize = New System.Drawing.Size(48, 32)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(48, 32)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(55, 32)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextVisible = False
        '
        'ChartCosts
        '
        Me.ChartCosts.AnimationStartMode = DevExpress.XtraCharts.ChartAnimationMode.OnDataChanged
        Me.ChartCosts.AppearanceNameSerializable = "Dark"
        Me.ChartCosts.BackColor = System.Drawing.Color.Transparent
        Me.ChartCosts.DataBindings = Nothing
        XyDiagram2.AxisX.Color = System.Drawing.Color.Transparent
        XyDiagram2.AxisX.Label.BackColor = System.Drawing.SystemColors.Control
        XyDiagram2.AxisX.Label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        XyDiagram2.AxisX.Reverse = True
        XyDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram2.AxisY.Alignment = DevExpress.XtraCharts.AxisAlignment.Far
        XyDiagram2.AxisY.Color = System.Drawing.Color.Transparent
        XyDiagram2.AxisY.Interlaced = True
        XyDiagram2.AxisY.Label.BackColor = System.Drawing.SystemColors.Control
        XyDiagram2.AxisY.Label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        XyDiagram2.AxisY.Label.TextPattern = " {V} "
        XyDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartCosts.Diagram = XyDiagram2
        Me.ChartCosts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartCosts.EmptyChartText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChartCosts.EmptyChartText.Text = "در تاریخ های خواسته شده اطلاعاتی برای ترسیم نمودار وجود ندارد."
        Me.ChartCosts.Legend.Name = "Default Legend"
        Me.ChartCosts.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartCosts.Location = New System.Drawing.Point(0, 0)
        Me.ChartCosts.Margin = New System.Windows.Forms.Padding(1)
        Me.ChartCosts.MinimumSize = New System.Drawing.Size(0, 150)
        Me.ChartCosts.Name = "ChartCosts"
        Me.ChartCosts.Padding.Bottom = 1
        Me.ChartCosts.Padding.Left = 1
        Me.ChartCosts.Padding.Right = 1
        Me.ChartCosts.Padding.Top = 1
        Me.ChartCosts.PaletteName = "Module"
        Me.ChartCosts.SelectionMode = DevExpress.XtraCharts.ElementSelectionMode.Single
        Me.ChartCosts.SeriesSelectionMode = DevExpress.XtraCharts.SeriesSelectionMode.Point
        PieSeriesLabel2.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        PieSeriesLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PieSeriesLabel2.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        PieSeriesLabel2.TextPattern = ""
        Series2.Label = PieSeriesLabel2
        Series2.Name = "PieSeries"
        Series2.ShowInLegend = False
        Series2.TopNOptions.Enabled = True
        Series2.TopNOptions.OthersArgument = "سایر موارد"
        PieSeriesView2.ExplodeMode = DevExpress.XtraCharts.PieExplodeMode.All
        Series2.View = PieSeriesView2
        Series2.Visible = False
        Series3.CrosshairLabelPattern = "{A}, {V:N0}"
        SideBySideBarSeriesLabel1.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Series3.Label = SideBySideBarSeriesLabel1
        Series3.Name = "BasicBarSideBySideSeries"
        Series3.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Descending
        Series3.SeriesPointsSortingKey = DevExpress.XtraCharts.SeriesPointKey.Value_1
        Series3.ShowInLegend = False
        Series3.TopNOptions.Enabled = True
        Series3.TopNOptions.OthersArgument = "سایر موارد"
        SideBySideBarSeriesView1.ColorEach = True
        Series3.View = SideBySideBarSeriesView1
        Me.ChartCosts.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2, Series3}
        PieSeriesLabel1.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartCosts.SeriesTemplate.Label = PieSeriesLabel1
        Me.ChartCosts.SeriesTemplate.View = PieSeriesView1
        Me.ChartCosts.Size = New System.Drawing.Size(500, 381)
        Me.ChartCosts.SmallChartText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChartCosts.SmallChartText.Text = "اطلاعات نمودار همخوانی ندارد."
        Me.ChartCosts.TabIndex = 68
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.Horizontal
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(500, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(19, 381)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("c7cc683e-dfbb-4e9a-a6f3-4c25b97d0c83")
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
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(186, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(186, 381)
        Me.DockPanel1.Text = "همه هزینه = تفاوت کسری + کل کارمزد + سود + هزینه حقوق"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(177, 354)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'widgetCostsAsPieChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.ChartCosts)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Name = "widgetCostsAsPieChart"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(519, 381)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.cmbGroupBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCostType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnExpChartTopNCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCostsChart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciExpChartFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciExpChartTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciExpand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents cmbCostsChart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents spnExpChartTopNCount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRefreshCostsChart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPrintCostsChart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerExpChartFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciExpChartFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerExpChartTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciExpChartTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ChartCosts As DevExpress.XtraCharts.ChartControl
    Friend WithEvents btnExpand As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciExpand As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnChangeType As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbCostType As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbGroupBy As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
End Class
