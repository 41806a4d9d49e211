Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The expense list, previewed or printed by rptHazineh over ListHazinehDataSet. rptHazineh binds
    ''' DetailReport to the expenses and sorts them through the sort fields of Detail, DetailReport's
    ''' band, of which it rewrites the first.
    ''' </summary>
    Public Class ListHazineh
        Inherits XtraReport

        Friend WithEvents TopMargin As TopMarginBand
        ''' <summary>
        ''' Detail1 is the report's own detail band. It prints once for each ListHazineh row, with
        ''' that row's three header labels.
        ''' </summary>
        Friend WithEvents Detail1 As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        Friend WithEvents XrLabel1 As XRLabel
        Friend WithEvents XrLabel2 As XRLabel
        Friend WithEvents XrLabel3 As XRLabel
        ''' <summary>
        ''' Detail lays out its fourteen labels right to left, each 69.21 wide. XrLabel4 ends at
        ''' 899.79 + 69.21 = 969, the width of the header labels, and XrLabel17 starts at 0.
        ''' </summary>
        Friend WithEvents Detail As DetailBand
        ''' <summary>
        ''' DataMember names the table DataTable1, not a relation, so DetailReport lists that
        ''' table's rows without tying them to the current ListHazineh row. Its only sort field
        ''' starts as آی_دی ascending.
        ''' </summary>
        Friend WithEvents DetailReport As DetailReportBand
        Friend WithEvents XrLabel4 As XRLabel
        Friend WithEvents XrLabel5 As XRLabel
        Friend WithEvents XrLabel6 As XRLabel
        Friend WithEvents XrLabel7 As XRLabel
        Friend WithEvents XrLabel8 As XRLabel
        Friend WithEvents XrLabel9 As XRLabel
        Friend WithEvents XrLabel10 As XRLabel
        Friend WithEvents XrLabel11 As XRLabel
        Friend WithEvents XrLabel12 As XRLabel
        Friend WithEvents XrLabel13 As XRLabel
        Friend WithEvents XrLabel14 As XRLabel
        Friend WithEvents XrLabel15 As XRLabel
        Friend WithEvents XrLabel16 As XRLabel
        Friend WithEvents XrLabel17 As XRLabel

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Me.TopMargin = New TopMarginBand()
            Me.Detail1 = New DetailBand()
            Me.BottomMargin = New BottomMarginBand()
            Me.XrLabel1 = New XRLabel()
            Me.XrLabel2 = New XRLabel()
            Me.XrLabel3 = New XRLabel()
            Me.Detail = New DetailBand()
            Me.DetailReport = New DetailReportBand()
            Me.XrLabel4 = New XRLabel()
            Me.XrLabel5 = New XRLabel()
            Me.XrLabel6 = New XRLabel()
            Me.XrLabel7 = New XRLabel()
            Me.XrLabel8 = New XRLabel()
            Me.XrLabel9 = New XRLabel()
            Me.XrLabel10 = New XRLabel()
            Me.XrLabel11 = New XRLabel()
            Me.XrLabel12 = New XRLabel()
            Me.XrLabel13 = New XRLabel()
            Me.XrLabel14 = New XRLabel()
            Me.XrLabel15 = New XRLabel()
            Me.XrLabel16 = New XRLabel()
            Me.XrLabel17 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ListHazineh.CompanyName")})
            Me.XrLabel1.LocationF = New PointF(0!, 0!)
            Me.XrLabel1.SizeF = New SizeF(969!, 25!)
            Me.XrLabel1.TextAlignment = TextAlignment.TopRight
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ListHazineh.Parameters")})
            Me.XrLabel2.LocationF = New PointF(0!, 25!)
            Me.XrLabel2.SizeF = New SizeF(969!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ListHazineh.PaidFrom")})
            Me.XrLabel3.LocationF = New PointF(0!, 50!)
            Me.XrLabel3.SizeF = New SizeF(969!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'Detail1
            Me.Detail1.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3})
            Me.Detail1.HeightF = 85!
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.نام_هزینه")})
            Me.XrLabel4.LocationF = New PointF(899.79!, 0!)
            Me.XrLabel4.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.مقدار_هزینه")})
            Me.XrLabel5.LocationF = New PointF(830.57!, 0!)
            Me.XrLabel5.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.تاریخ_هزینه")})
            Me.XrLabel6.LocationF = New PointF(761.36!, 0!)
            Me.XrLabel6.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.قرارداد")})
            Me.XrLabel7.LocationF = New PointF(692.14!, 0!)
            Me.XrLabel7.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.از_تاریخ")})
            Me.XrLabel8.LocationF = New PointF(622.93!, 0!)
            Me.XrLabel8.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'XrLabel9
            Me.XrLabel9.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.تا_تاریخ")})
            Me.XrLabel9.LocationF = New PointF(553.71!, 0!)
            Me.XrLabel9.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel9.TextAlignment = TextAlignment.TopRight
            'XrLabel10
            Me.XrLabel10.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.مشخصه_هزینه")})
            Me.XrLabel10.LocationF = New PointF(484.5!, 0!)
            Me.XrLabel10.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel10.TextAlignment = TextAlignment.TopRight
            'XrLabel11
            Me.XrLabel11.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.آی_دی")})
            Me.XrLabel11.LocationF = New PointF(415.29!, 0!)
            Me.XrLabel11.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel11.TextAlignment = TextAlignment.TopRight
            'XrLabel12
            Me.XrLabel12.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.مبلغ")})
            Me.XrLabel12.LocationF = New PointF(346.07!, 0!)
            Me.XrLabel12.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel12.TextAlignment = TextAlignment.TopRight
            'XrLabel13
            Me.XrLabel13.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.استفاده_کننده")})
            Me.XrLabel13.LocationF = New PointF(276.86!, 0!)
            Me.XrLabel13.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel13.TextAlignment = TextAlignment.TopRight
            'XrLabel14
            Me.XrLabel14.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.پرداخت_نشده")})
            Me.XrLabel14.LocationF = New PointF(207.64!, 0!)
            Me.XrLabel14.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel14.TextAlignment = TextAlignment.TopRight
            'XrLabel15
            Me.XrLabel15.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.تاریخ_پرداخت")})
            Me.XrLabel15.LocationF = New PointF(138.43!, 0!)
            Me.XrLabel15.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel15.TextAlignment = TextAlignment.TopRight
            'XrLabel16
            Me.XrLabel16.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.زمان_سررسید")})
            Me.XrLabel16.LocationF = New PointF(69.21!, 0!)
            Me.XrLabel16.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel16.TextAlignment = TextAlignment.TopRight
            'XrLabel17
            Me.XrLabel17.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DataTable1.زمان_پرداخت")})
            Me.XrLabel17.LocationF = New PointF(0!, 0!)
            Me.XrLabel17.SizeF = New SizeF(69.21!, 25!)
            Me.XrLabel17.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16, Me.XrLabel17})
            Me.Detail.HeightF = 25!
            Me.Detail.SortFields.Add(New GroupField("آی_دی", XRColumnSortOrder.Ascending))
            'DetailReport
            Me.DetailReport.Bands.AddRange(New Band() {Me.Detail})
            Me.DetailReport.DataMember = "DataTable1"
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'ListHazineh
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail1, Me.DetailReport, Me.BottomMargin})
            Me.DataMember = "ListHazineh"
            Me.Landscape = True
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
