<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class widgetDakhlKharj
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(widgetDakhlKharj))
        Dim XyDiagram21 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesView1 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel2 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesView2 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim SideBySideBarSeriesLabel3 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.chkShowLegend = New DevExpress.XtraEditors.CheckEdit()
        Me.btnExpand = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintChartIncomeCost = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbIncomeCost = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PersianDatePickerDakhlKharjChartTo = New PersianDatePicker.PersianDatePicker()
        Me.PersianDatePickerDakhlKharjChartFrom = New PersianDatePicker.PersianDatePicker()
        Me.btnRefreshChartIncomeCost = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lciDakhlKharjChartFrom = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciDakhlKharjChartTo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciRefreshChartIncomeCost = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciPrint = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lciExpand = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ChartIncomeCost = New DevExpress.XtraCharts.ChartControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerRight = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.chkShowLegend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIncomeCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDakhlKharjChartFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciDakhlKharjChartTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciRefreshChartIncomeCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lciExpand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartIncomeCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LayoutControl1.Controls.Add(Me.btnExpand)
        Me.LayoutControl1.Controls.Add(Me.btnPrintChartIncomeCost)
        Me.LayoutControl1.Controls.Add(Me.cmbIncomeCost)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDakhlKharjChartTo)
        Me.LayoutControl1.Controls.Add(Me.PersianDatePickerDakhlKharjChartFrom)
        Me.LayoutControl1.Controls.Add(Me.btnRefreshChartIncomeCost)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(172, 316)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'chkShowLegend
        '
        Me.chkShowLegend.EditValue = True
        Me.chkShowLegend.Location = New System.Drawing.Point(2, 126)
        Me.chkShowLegend.Name = "chkShowLegend"
        Me.chkShowLegend.Properties.Caption = "نمایش راهنما"
        Me.chkShowLegend.Size = New System.Drawing.Size(168, 19)
        Me.chkShowLegend.StyleController = Me.LayoutControl1
        Me.chkShowLegend.TabIndex = 29
        '
        'btnExpand
        '
        Me.btnExpand.Image = CType(resources.GetObject("btnExpand.Image"), System.Drawing.Image)
        Me.btnExpand.Location = New System.Drawing.Point(2, 94)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(28, 28)
        Me.btnExpand.StyleController = Me.LayoutControl1
        Me.btnExpand.TabIndex = 43
        Me.btnExpand.ToolTip = "گسترش نمایش چارت"
        '
        'btnPrintChartIncomeCost
        '
        Me.btnPrintChartIncomeCost.Image = CType(resources.GetObject("btnPrintChartIncomeCost.Image"), System.Drawing.Image)
        Me.btnPrintChartIncomeCost.Location = New System.Drawing.Point(34, 94)
        Me.btnPrintChartIncomeCost.Name = "btnPrintChartIncomeCost"
        Me.btnPrintChartIncomeCost.Size = New System.Drawing.Size(54, 28)
        Me.btnPrintChartIncomeCost.StyleController = Me.LayoutControl1
        Me.btnPrintChartIncomeCost.TabIndex = 67
        Me.btnPrintChartIncomeCost.Text = "چاپ"
        '
        'cmbIncomeCost
        '
        Me.cmbIncomeCost.EditValue = "ماهانه"
        Me.cmbIncomeCost.Location = New System.Drawing.Point(2, 2)
        Me.cmbIncomeCost.Name = "cmbIncomeCost"
        Me.cmbIncomeCost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbIncomeCost.Properties.Items.AddRange(New Object() {"الی تاریخ جاری", "ماهانه", "فصلی - 2ماه اخیر", "فصلی - 5ماه اخیر", "فصلی - 11ماه اخیر", "ازتاریخ - تا تاریخ"})
        Me.cmbIncomeCost.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbIncomeCost.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbIncomeCost.Size = New System.Drawing.Size(118, 20)
        Me.cmbIncomeCost.StyleController = Me.LayoutControl1
        Me.cmbIncomeCost.TabIndex = 66
        '
        'PersianDatePickerDakhlKharjChartTo
        '
        Me.PersianDatePickerDakhlKharjChartTo.EnterMoveNextControl = False
        Me.PersianDatePickerDakhlKharjChartTo.LoadEmpty = False
        Me.PersianDatePickerDakhlKharjChartTo.Location = New System.Drawing.Point(2, 60)
        Me.PersianDatePickerDakhlKharjChartTo.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDakhlKharjChartTo.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDakhlKharjChartTo.MinimumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDakhlKharjChartTo.Name = "PersianDatePickerDakhlKharjChartTo"
        Me.PersianDatePickerDakhlKharjChartTo.ReadOnly = False
        Me.PersianDatePickerDakhlKharjChartTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDakhlKharjChartTo.Serial = "0"
        Me.PersianDatePickerDakhlKharjChartTo.Size = New System.Drawing.Size(157, 30)
        Me.PersianDatePickerDakhlKharjChartTo.TabIndex = 65
        '
        'PersianDatePickerDakhlKharjChartFrom
        '
        Me.PersianDatePickerDakhlKharjChartFrom.EnterMoveNextControl = False
        Me.PersianDatePickerDakhlKharjChartFrom.LoadEmpty = False
        Me.PersianDatePickerDakhlKharjChartFrom.Location = New System.Drawing.Point(2, 26)
        Me.PersianDatePickerDakhlKharjChartFrom.Margin = New System.Windows.Forms.Padding(0)
        Me.PersianDatePickerDakhlKharjChartFrom.MaximumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDakhlKharjChartFrom.MinimumSize = New System.Drawing.Size(0, 30)
        Me.PersianDatePickerDakhlKharjChartFrom.Name = "PersianDatePickerDakhlKharjChartFrom"
        Me.PersianDatePickerDakhlKharjChartFrom.ReadOnly = False
        Me.PersianDatePickerDakhlKharjChartFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PersianDatePickerDakhlKharjChartFrom.Serial = "0"
        Me.PersianDatePickerDakhlKharjChartFrom.Size = New System.Drawing.Size(156, 30)
        Me.PersianDatePickerDakhlKharjChartFrom.TabIndex = 65
        '
        'btnRefreshChartIncomeCost
        '
        Me.btnRefreshChartIncomeCost.Image = CType(resources.GetObject("btnRefreshChartIncomeCost.Image"), System.Drawing.Image)
        Me.btnRefreshChartIncomeCost.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnRefreshChartIncomeCost.Location = New System.Drawing.Point(92, 94)
        Me.btnRefreshChartIncomeCost.Name = "btnRefreshChartIncomeCost"
        Me.btnRefreshChartIncomeCost.Size = New System.Drawing.Size(44, 28)
        Me.btnRefreshChartIncomeCost.StyleController = Me.LayoutControl1
        Me.btnRefreshChartIncomeCost.TabIndex = 32
        Me.btnRefreshChartIncomeCost.ToolTip = "بازخوانی جدید"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lciDakhlKharjChartFrom, Me.LayoutControlItem4, Me.lciDakhlKharjChartTo, Me.lciRefreshChartIncomeCost, Me.lciPrint, Me.lciExpand, Me.LayoutControlItem1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(172, 316)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'lciDakhlKharjChartFrom
        '
        Me.lciDakhlKharjChartFrom.Control = Me.PersianDatePickerDakhlKharjChartFrom
        Me.lciDakhlKharjChartFrom.Location = New System.Drawing.Point(0, 24)
        Me.lciDakhlKharjChartFrom.Name = "lciDakhlKharjChartFrom"
        Me.lciDakhlKharjChartFrom.Size = New System.Drawing.Size(172, 34)
        Me.lciDakhlKharjChartFrom.Text = "از تاریخ"
        Me.lciDakhlKharjChartFrom.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciDakhlKharjChartFrom.TextSize = New System.Drawing.Size(7, 13)
        Me.lciDakhlKharjChartFrom.TextToControlDistance = 5
        Me.lciDakhlKharjChartFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.cmbIncomeCost
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(172, 24)
        Me.LayoutControlItem4.Text = "دوره تحولی هزینه/درآمد"
        Me.LayoutControlItem4.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(45, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'lciDakhlKharjChartTo
        '
        Me.lciDakhlKharjChartTo.Control = Me.PersianDatePickerDakhlKharjChartTo
        Me.lciDakhlKharjChartTo.Location = New System.Drawing.Point(0, 58)
        Me.lciDakhlKharjChartTo.Name = "lciDakhlKharjChartTo"
        Me.lciDakhlKharjChartTo.Size = New System.Drawing.Size(172, 34)
        Me.lciDakhlKharjChartTo.Text = "تا"
        Me.lciDakhlKharjChartTo.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.lciDakhlKharjChartTo.TextSize = New System.Drawing.Size(6, 13)
        Me.lciDakhlKharjChartTo.TextToControlDistance = 5
        Me.lciDakhlKharjChartTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        '
        'lciRefreshChartIncomeCost
        '
        Me.lciRefreshChartIncomeCost.Control = Me.btnRefreshChartIncomeCost
        Me.lciRefreshChartIncomeCost.CustomizationFormText = "lciRefreshChartIncomeCost"
        Me.lciRefreshChartIncomeCost.Location = New System.Drawing.Point(90, 92)
        Me.lciRefreshChartIncomeCost.MaxSize = New System.Drawing.Size(48, 32)
        Me.lciRefreshChartIncomeCost.MinSize = New System.Drawing.Size(48, 32)
        Me.lciRefreshChartIncomeCost.Name = "lciRefreshChartIncomeCost"
        Me.lciRefreshChartIncomeCost.Size = New System.Drawing.Size(82, 32)
        Me.lciRefreshChartIncomeCost.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciRefreshChartIncomeCost.TextSize = New System.Drawing.Size(0, 0)
        Me.lciRefreshChartIncomeCost.TextVisible = False
        '
        'lciPrint
        '
        Me.lciPrint.Control = Me.btnPrintChartIncomeCost
        Me.lciPrint.Location = New System.Drawing.Point(32, 92)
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
        Me.lciExpand.Location = New System.Drawing.Point(0, 92)
        Me.lciExpand.MaxSize = New System.Drawing.Size(32, 32)
        Me.lciExpand.MinSize = New System.Drawing.Size(28, 26)
        Me.lciExpand.Name = "lciExpand"
        Me.lciExpand.Size = New System.Drawing.Size(32, 32)
        Me.lciExpand.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lciExpand.TextSize = New System.Drawing.Size(0, 0)
        Me.lciExpand.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.chkShowLegend
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 124)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(172, 192)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextVisible = False
        '
        'ChartIncomeCost
        '
        Me.ChartIncomeCost.AnimationStartMode = DevExpress.XtraCharts.ChartAnimationMode.OnDataChanged
        Me.ChartIncomeCost.AppearanceNameSerializable = "Light"
        Me.ChartIncomeCost.BackColor = System.Drawing.Color.Transparent
        Me.ChartIncomeCost.DataBindings = Nothing
        XyDiagram21.AxisX.Color = System.Drawing.Color.Transparent
        XyDiagram21.AxisX.Label.BackColor = System.Drawing.SystemColors.Control
        XyDiagram21.AxisX.Label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XyDiagram21.AxisX.Reverse = True
        XyDiagram21.AxisX.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        XyDiagram21.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram21.AxisY.Alignment = DevExpress.XtraCharts.AxisAlignment.Far
        XyDiagram21.AxisY.Interlaced = True
        XyDiagram21.AxisY.Label.BackColor = System.Drawing.SystemColors.Control
        XyDiagram21.AxisY.Label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XyDiagram21.AxisY.Label.TextPattern = "{A:###,###,###,###,###,### ريال}"
        XyDiagram21.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram21.DefaultPane.Shadow.Visible = True
        XyDiagram21.EnableAxisXScrolling = True
        XyDiagram21.EnableAxisXZooming = True
        XyDiagram21.EnableAxisYScrolling = True
        XyDiagram21.EnableAxisYZooming = True
        XyDiagram21.Margins.Bottom = 3
        XyDiagram21.Margins.Left = 3
        XyDiagram21.Margins.Right = 3
        XyDiagram21.Margins.Top = 3
        Me.ChartIncomeCost.Diagram = XyDiagram21
        Me.ChartIncomeCost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartIncomeCost.EmptyChartText.Text = "هیچ داده ای جهت نمایش یافت نشد..."
        Me.ChartIncomeCost.Legend.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartIncomeCost.Legend.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChartIncomeCost.Legend.Name = "Default Legend"
        Me.ChartIncomeCost.Legend.Shadow.Visible = True
        Me.ChartIncomeCost.Location = New System.Drawing.Point(0, 0)
        Me.ChartIncomeCost.MinimumSize = New System.Drawing.Size(0, 150)
        Me.ChartIncomeCost.Name = "ChartIncomeCost"
        Me.ChartIncomeCost.Padding.Bottom = 1
        Me.ChartIncomeCost.Padding.Left = 1
        Me.ChartIncomeCost.Padding.Right = 1
        Me.ChartIncomeCost.Padding.Top = 1
        Me.ChartIncomeCost.PaletteName = "Nature Colors"
        Me.ChartIncomeCost.SelectionMode = DevExpress.XtraCharts.ElementSelectionMode.Single
        Me.ChartIncomeCost.SeriesSelectionMode = DevExpress.XtraCharts.SeriesSelectionMode.Point
        Series1.CrosshairLabelPattern = "{V}: {VP:P0}"
        SideBySideBarSeriesLabel1.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        SideBySideBarSeriesLabel1.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel1.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.[Default]
        SideBySideBarSeriesLabel1.TextPattern = "{V:###,###,###,###,###,### ريال}"
        Series1.Label = SideBySideBarSeriesLabel1
        Series1.Name = "هزینه"
        Series1.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Ascending
        SideBySideBarSeriesView1.Shadow.Visible = True
        Series1.View = SideBySideBarSeriesView1
        Series2.CrosshairLabelPattern = "{V}: {VP:P0}"
        SideBySideBarSeriesLabel2.EnableAntialiasing = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        SideBySideBarSeriesLabel2.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        SideBySideBarSeriesLabel2.ResolveOverlappingMode = DevExpress.XtraCharts.ResolveOverlappingMode.[Default]
        SideBySideBarSeriesLabel2.TextPattern = "{V:###,###,###,###,###,### ريال}"
        Series2.Label = SideBySideBarSeriesLabel2
        Series2.Name = "درآمد"
        Series2.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Ascending
        SideBySideBarSeriesView2.Shadow.Visible = True
        Series2.View = SideBySideBarSeriesView2
        Me.ChartIncomeCost.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        SideBySideBarSeriesLabel3.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartIncomeCost.SeriesTemplate.Label = SideBySideBarSeriesLabel3
        Me.ChartIncomeCost.Size = New System.Drawing.Size(610, 343)
        Me.ChartIncomeCost.SmallChartText.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ChartIncomeCost.SmallChartText.Text = "پیام نمودار"
        Me.ChartIncomeCost.TabIndex = 26
        '
        'DockManager1
        '
        Me.DockManager1.AllowGlyphSkinning = True
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerRight})
        Me.DockManager1.DockingOptions.AutoHidePanelVerticalTextOrientation = DevExpress.XtraBars.Docking.VerticalTextOrientation.FollowDock
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerRight
        '
        Me.hideContainerRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerRight.Controls.Add(Me.DockPanel1)
        Me.hideContainerRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.hideContainerRight.Location = New System.Drawing.Point(610, 0)
        Me.hideContainerRight.Name = "hideContainerRight"
        Me.hideContainerRight.Size = New System.Drawing.Size(19, 343)
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.ID = New System.Guid("a3f6ec23-db11-4a85-98d1-c01e8414c88c")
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
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(181, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Size = New System.Drawing.Size(181, 343)
        Me.DockPanel1.Text = "نمایش مجدد"
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.LayoutControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(5, 23)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(172, 316)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'widgetDakhlKharj
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.ChartIncomeCost)
        Me.Controls.Add(Me.hideContainerRight)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "widgetDakhlKharj"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(629, 343)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.chkShowLegend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbIncomeCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDakhlKharjChartFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciDakhlKharjChartTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciRefreshChartIncomeCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lciExpand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartIncomeCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerRight.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents ChartIncomeCost As DevExpress.XtraCharts.ChartControl
    Friend WithEvents PersianDatePickerDakhlKharjChartFrom As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciDakhlKharjChartFrom As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents PersianDatePickerDakhlKharjChartTo As PersianDatePicker.PersianDatePicker
    Friend WithEvents lciDakhlKharjChartTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cmbIncomeCost As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnRefreshChartIncomeCost As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciRefreshChartIncomeCost As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnPrintChartIncomeCost As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciPrint As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnExpand As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lciExpand As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents hideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents chkShowLegend As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
End Class
