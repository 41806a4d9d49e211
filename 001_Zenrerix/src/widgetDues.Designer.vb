<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class widgetDues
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(widgetDues))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim StackedBarSeriesLabel1 As DevExpress.XtraCharts.StackedBarSeriesLabel = New DevExpress.XtraCharts.StackedBarSeriesLabel()
        Dim StackedBarSeriesView1 As DevExpress.XtraCharts.StackedBarSeriesView = New DevExpress.XtraCharts.StackedBarSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim StackedBarSeriesLabel2 As DevExpress.XtraCharts.StackedBarSeriesLabel = New DevExpress.XtraCharts.StackedBarSeriesLabel()
        Dim StackedBarSeriesView2 As DevExpress.XtraCharts.StackedBarSeriesView = New DevExpress.XtraCharts.StackedBarSeriesView()
        Dim StackedBarSeriesView3 As DevExpress.XtraCharts.StackedBarSeriesView = New DevExpress.XtraCharts.StackedBarSeriesView()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.chkShowLegend = New DevExpress.XtraEditors.CheckEdit()
        Me.PersianDatePickerTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerFrom = New PersianDatePicker.PersianDatePicker()
        Me.cmbPeriod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.GroupSelector1 = New GroupSelector()
        Me.cmbDuesType = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.btnExpand = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintChartMonthlySharzh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefreshChart = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDuesType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciExpand = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.ChartDues = New DevExpress.XtraCharts.ChartControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkShowLegend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDuesType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDuesType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciExpand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartDues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBarSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBarSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerRight.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.chkShowLegend)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerFrom)
        Me.LayoutControl1.Controls.Add(Me.cmbPeriod)
        Me.LayoutControl1.Controls.Add(Me.GroupSelector1)
        Me.LayoutControl1.Controls.Add(Me.cmbDuesType)
        Me.LayoutControl1.Controls.Add(Me.btnExpand)
        Me.LayoutControl1.Controls.Add(Me.btnPrintChartMonthlySharzh)
        Me.LayoutControl1.Controls.Add(Me.btnRefreshChart)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(191, 223)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'chkShowLegend
        '
        Me.chkShowLegend.EditValue = True
        Me.chkShowLegend.Location = New System.Drawing.Point(2, 202)
        Me.chkShowLegend.Name = "chkShowLegend"
        Me.chkShowLegend.Properties.Caption = "نمایش راهنما"
        Me.chkShowLegend.Size = New System.Drawing.Size(187, 19)
        Me.chkShowLegend.StyleController = Me.LayoutControl1
        Me.chkShowLegend.TabIndex = 33
        '
        'PersianDatePickerTo
        '
        Me.PersianDatePickerTo.EnterMoveNextControl = False
        Me.PersianDatePickerTo.LoadEmpty = False
        Me.PersianDatePickerTo.Location = New System.Drawing.Point(2, 116)
        Me.PersianDatePickerTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerTo.MinimumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerTo.Name = "PersianDatePickerTo"
        Me.PersianDatePickerTo.ReadOnly = False
        Me.PersianDatePickerTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerTo.Serial = "PLACEHOLDER_SERIAL"
        Me.PersianDatePickerTo.Size = New System.Drawing.Size(176, 30)
        Me.PersianDatePickerTo.TabIndex = 69
        '
        'PersianDatePickerFrom
        '
        Me.PersianDatePickerFrom.EnterMoveNextControl = False
        Me.PersianDatePickerFrom.LoadEmpty = False
        Me.PersianDatePickerFrom.Location = New System.Drawing.Point(2, 82)
        Me.PersianDatePickerFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerFrom.MinimumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerFrom.Name = "PersianDatePickerFrom"
        Me.PersianDatePickerFrom.ReadOnly = False
        Me.PersianDatePickerFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerFrom.Serial = "PLACEHOLDER_SERIAL"
        Me.PersianDatePickerFrom.Size = New System.Drawing.Size(175, 30)
        Me.PersianDatePickerFrom.TabIndex = 68
        '
        'cmbPeriod
        '
        Me.cmbPeriod.EditValue = "یک ساله"
        Me.cmbPeriod.Location = New System.Drawing.Point(2, 58)
        Me.cmbPeriod.Name = "cmbPeriod"
        Me.cmbPeriod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPeriod.Properties.Items.AddRange(New Object() {"یک ساله", "ده ماه اخیر", "شش ماه اخیر", "بازه دلخواه"})
        Me.cmbPeriod.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbPeriod.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPeriod.Size = New System.Drawing.Size(137, 20)
        Me.cmbPeriod.StyleController = Me.LayoutControl1
        Me.cmbPeriod.TabIndex = 67
        '
        'GroupSelector1
        '
        Me.GroupSelector1.EditValue = 0
        Me.GroupSelector1.Location = New System.Drawing.Point(2, 2)
        Me.GroupSelector1.Name = "GroupSelector1"
        Me.GroupSelector1.ReadOnly = False
        Me.GroupSelector1.Size = New System.Drawing.Size(162, 28)
        Me.GroupSelector1.TabIndex = 44
        '
        'cmbDuesType
        '
        Me.cmbDuesType.EditValue = CType(0, Byte)
        Me.cmbDuesType.Location = New System.Drawing.Point(2, 34)
        Me.cmbDuesType.Name = "cmbDuesType"
        Me.cmbDuesType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDuesType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("همه", CType(0, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 1", CType(1, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 2", CType(2, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 3", CType(3, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 4", CType(4, Byte), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("نوع 7", CType(7, Byte), -1)})
        Me.cmbDuesType.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbDuesType.Size = New System.Drawing.Size(136, 20)
        Me.cmbDuesType.StyleController = Me.LayoutControl1
        Me.cmbDuesType.TabIndex = 43
        '
        'btnExpand
        '
        Me.btnExpand.Image = CType(resources.GetObject("btnExpand.Image"), System.Drawing.Image)
        Me.btnExpand.Location = New System.Drawing.Point(2, 150)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(28, 28)
        Me.btnExpand.StyleController = Me.LayoutControl1
        Me.btnExpand.TabIndex = 42
        Me.btnExpand.ToolTip = "بزرگنمایی"
        '
        'btnPrintChartMonthlySharzh
        '
        Me.btnPrintChartMonthlySharzh.Image = CType(resources.GetObject("btnPrintChartMonthlySharzh.Image"), System.Drawing.Image)
        Me.btnPrintChartMonthlySharzh.Location = New System.Drawing.Point(34, 150)
        Me.btnPrintChartMonthlySharzh.Name = "btnPrintChartMonthlySharzh"
        Me.btnPrintChartMonthlySharzh.Size = New System.Drawing.Size(54, 28)
        Me.btnPrintChartMonthlySharzh.StyleController = Me.LayoutControl1
        Me.btnPrintChartMonthlySharzh.TabIndex = 41
        Me.btnPrintChartMonthlySharzh.Text = "چاپ"
        '
        'btnRefreshChart
        '
        Me.btnRefreshChart.Image = CType(resources.GetObject("btnRefreshChart.Image"), System.Drawing.Image)
        Me.btnRefreshChart.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnRefreshChart.Location = New System.Drawing.Point(92, 150)
        Me.btnRefreshChart.Name = "btnRefreshChart"
        Me.btnRefreshChart.Size = New System.Drawing.Size(44, 28)
        Me.btnRefreshChart.StyleController = Me.LayoutControl1
        Me.btnRefreshChart.TabIndex = 35
        Me.btnRefreshChart.ToolTip = "بروزرسانی"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciGroup, Me.lciDuesType, Me.LayoutControlItem3, Me.lciFrom, Me.lciTo, Me.LayoutControlItem2, Me.lciPrint, Me.lciExpand, Me.LayoutControlItem1, Me.EmptySpaceItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(191, 223)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciGroup
        '
        Me.lciGroup.Control = Me.GroupSelector1
        Me.lciGroup.Location = New System.Drawing.Point(0, 0)
        Me.lciGroup.Name = "lciGroup"
        Me.lciGroup.Size = New System.Drawing.Size(191, 32)
        Me.lciGroup.Text = "گروه"
        Me.lciGroup.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciGroup.TextSize = New System.Drawing.Size(20, 13)
        Me.lciGroup.TextToControlDistance = 5
        '
        'lciDuesType
        '
        Me.lciDuesType.Control = Me.cmbDuesType
        Me.lciDuesType.Location = New System.Drawing.Point(0, 32)
        Me.lciDuesType.Name = "lciDuesType"
        Me.lciDuesType.Size = New System.Drawing.Size(191, 24)
        Me.lciDuesType.Text = "نوع"
        Me.lciDuesType.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciDuesType.TextSize = New System.Drawing.Size(46, 13)
        Me.lciDuesType.TextToControlDistance = 5
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.cmbPeriod
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 56)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(191, 24)
        Me.LayoutControlItem3.Text = "دوره"
        Me.LayoutControlItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(45, 13)
        Me.LayoutControlItem3.TextToControlDistance = 5
        '
        'lciFrom
        '
        Me.lciFrom.Control = Me.PersianDatePickerFrom
        Me.lciFrom.Location = New System.Drawing.Point(0, 80)
        Me.lciFrom.MaxSize = New System.Drawing.Size(0, 34)
        Me.lciFrom.MinSize = New System.Drawing.Size(128, 34)
        Me.lciFrom.Name = "lciFrom"
        Me.lciFrom.Size = New System.Drawing.Size(191, 34)
        Me.lciFrom.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciFrom.Text = "از"
        Me.lciFrom.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciFrom.TextSize = New System.Drawing.Size(7, 13)
        Me.lciFrom.TextToControlDistance = 5
        Me.lciFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciTo
        '
        Me.lciTo.Control = Me.PersianDatePickerTo
        Me.lciTo.Location = New System.Drawing.Point(0, 114)
        Me.lciTo.MaxSize = New System.Drawing.Size(0, 34)
        Me.lciTo.MinSize = New System.Drawing.Size(128, 34)
        Me.lciTo.Name = "lciTo"
        Me.lciTo.Size = New System.Drawing.Size(191, 34)
        Me.lciTo.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciTo.Text = "تا"
        Me.lciTo.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.lciTo.TextSize = New System.Drawing.Size(6, 13)
        Me.lciTo.TextToControlDistance = 5
        Me.lciTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnRefreshChart
        Me.LayoutControlItem2.Location = New System.Drawing.Point(90, 148)
        Me.LayoutControlItem2.MaxSize = New System.Drawing.Size(48, 32)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(48, 32)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(101, 32)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'lciPrint
        '
        Me.lciPrint.Control = Me.btnPrintChartMonthlySharzh
        Me.lciPrint.Location = New System.Drawing.Point(32, 148)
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
        Me.lciExpand.Location = New System.Drawing.Point(0, 148)
        Me.lciExpand.MaxSize = New System.Drawing.Size(32, 32)
        Me.lciExpand.MinSize = New System.Drawing.Size(32, 32)
        Me.lciExpand.Name = "lciExpand"
        Me.lciExpand.Size = New System.Drawing.Size(32, 32)
        Me.lciExpand.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciExpand.TextSize = New System.Drawing.Size(0, 0)
        Me.lciExpand.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.chkShowLegend
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 200)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(191, 23)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 180)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(191, 20)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'ChartDues
        '
        Me.ChartDues.AnimationStartMode = DevExpress.XtraCharts.ChartAnimationMode.OnDataChanged
        Me.ChartDues.AppearanceNameSerializable = "Light"
        Me.ChartDues.BackColor = System.Drawing.Color.Transparent
        Me.ChartDues.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ChartDues.DataBindings = Nothing
        XyDiagram1.AxisX.Color = System.Drawing.SystemColors.ControlText
        XyDiagram1.AxisX.Label.Angle = -45
        XyDiagram1.AxisX.Label.BackColor = System.Drawing.SystemColors.Control
        XyDiagram1.AxisX.Label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XyDiagram1.AxisX.Reverse = True
        XyDiagram1.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Alignment = DevExpress.XtraCharts.AxisAlignment.Far
        XyDiagram1.AxisY.Interlaced = True
        XyDiagram1.AxisY.Label.BackColor = System.Drawing.SystemColors.Control
        XyDiagram1.AxisY.Label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XyDiagram1.AxisY.Label.TextPattern = "{V:N0}"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram1.DefaultPane.Shadow.Visible = True
        XyDiagram1.EnableAxisXScrolling = True
        XyDiagram1.EnableAxisXZooming = True
        XyDiagram1.EnableAxisYScrolling = True
        XyDiagram1.EnableAxisYZooming = True
        XyDiagram1.Margins.Bottom = 3
        XyDiagram1.Margins.Left = 3
        XyDiagram1.Margins.Right = 3
        XyDiagram1.Margins.Top = 3
        Me.ChartDues.Diagram = XyDiagram1
        Me.ChartDues.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartDues.EmptyChartText.Text = "داده‌ای برای نمایش وجود ندارد"
        Me.ChartDues.Legend.Direction = DevExpress.XtraCharts.LegendDirection.BottomToTop
        Me.ChartDues.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartDues.Legend.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChartDues.Legend.Margins.Bottom = 1
        Me.ChartDues.Legend.Margins.Left = 1
        Me.ChartDues.Legend.Margins.Right = 1
        Me.ChartDues.Legend.Margins.Top = 1
        Me.ChartDues.Legend.MarkerSize = New System.Drawing.Size(14, 12)
        Me.ChartDues.Legend.Name = "Default Legend"
        Me.ChartDues.Legend.Padding.Bottom = 1
        Me.ChartDues.Legend.Padding.Left = 1
        Me.ChartDues.Legend.Padding.Right = 1
        Me.ChartDues.Legend.Padding.Top = 1
        Me.ChartDues.Legend.Shadow.Visible = True
        Me.ChartDues.Legend.TextOffset = 1
        Me.ChartDues.Location = New System.Drawing.Point(0, 0)
        Me.ChartDues.MinimumSize = New System.Drawing.Size(0, 150)
        Me.ChartDues.Name = "ChartDues"
        Me.ChartDues.Padding.Bottom = 1
        Me.ChartDues.Padding.Left = 1
        Me.ChartDues.Padding.Right = 1
        Me.ChartDues.Padding.Top = 1
        Me.ChartDues.PaletteName = "Office"
        Me.ChartDues.SelectionMode = DevExpress.XtraCharts.ElementSelectionMode.[Single]
        Me.ChartDues.SeriesSelectionMode = DevExpress.XtraCharts.SeriesSelectionMode.Point
        Series1.CrosshairLabelPattern = "{S}: {V}"
        StackedBarSeriesLabel1.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        StackedBarSeriesLabel1.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.[Default]
        StackedBarSeriesLabel1.TextPattern = "{V}"
        Series1.Label = StackedBarSeriesLabel1
        Series1.Name = "کل موارد"
        Series1.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Ascending
        Series1.View = StackedBarSeriesView1
        Series2.CrosshairLabelPattern = "{S}: {V}"
        StackedBarSeriesLabel2.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        StackedBarSeriesLabel2.Position = DevExpress.XtraCharts.BarSeriesLabelPosition.TopInside
        StackedBarSeriesLabel2.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.[Default]
        StackedBarSeriesLabel2.TextPattern = "{V}"
        Series2.Label = StackedBarSeriesLabel2
        Series2.Name = "وصول شده"
        Series2.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Ascending
        Series2.View = StackedBarSeriesView2
        Me.ChartDues.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.ChartDues.SeriesSorting = DevExpress.XtraCharts.SortingMode.Ascending
        Me.ChartDues.SeriesTemplate.View = StackedBarSeriesView3
        Me.ChartDues.Size = New System.Drawing.Size(654, 250)
        Me.ChartDues.SmallChartText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChartDues.SmallChartText.Text = "نمودار برای نمایش بسیار کوچک است"
        Me.ChartDues.TabIndex = 30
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
        Me.hideContainerRight.Location = New System.Drawing.Point(654, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(19, 250)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("3f6b2d1a-8c4e-4b7a-9e2f-5d1c0a7b6e93")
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
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(200, 250)
        Me.DockPanel1.Text = "تنظیمات"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(191, 223)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'widgetDues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.ChartDues)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Name = "widgetDues"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(673, 250)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkShowLegend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDuesType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDuesType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciExpand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBarSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBarSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartDues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ChartDues As DevExpress.XtraCharts.ChartControl
    Friend WithEvents btnRefreshChart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPrintChartMonthlySharzh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnExpand As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciExpand As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbDuesType As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents lciDuesType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents GroupSelector1 As GroupSelector
    Friend WithEvents lciGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbPeriod As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents chkShowLegend As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
End Class
