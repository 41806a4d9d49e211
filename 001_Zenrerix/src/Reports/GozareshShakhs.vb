Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The person statement, previewed by rptPerson over GozareshShakhsDataSet: for each person his
    ''' header, the rows of his statement and his balance.
    ''' </summary>
    Public Class GozareshShakhs
        Inherits XtraReport

        Friend WithEvents TopMargin As TopMarginBand
        ''' <summary>
        ''' Holds four header labels bound to Info, the report's DataMember, so each person row gets
        ''' its own header block of 110 height.
        ''' </summary>
        Friend WithEvents Detail As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        Friend WithEvents XrLabel1 As XRLabel
        Friend WithEvents XrLabel2 As XRLabel
        Friend WithEvents XrLabel3 As XRLabel
        Friend WithEvents XrLabel4 As XRLabel
        Friend WithEvents Detail1 As DetailBand
        ''' <summary>
        ''' Its DataMember "Info.Info_ReportDetail" follows the relation that GozareshShakhsDataSet
        ''' builds on ID, so each person shows only the detail rows whose ID matches his Info row;
        ''' renaming that relation breaks the binding.
        ''' </summary>
        Friend WithEvents DetailReport As DetailReportBand
        Friend WithEvents XrLabel5 As XRLabel
        Friend WithEvents XrLabel6 As XRLabel
        Friend WithEvents XrLabel7 As XRLabel
        Friend WithEvents XrLabel8 As XRLabel
        Friend WithEvents XrLabel9 As XRLabel
        ''' <summary>
        ''' Belongs to DetailReport, not the report itself, so Info.Total prints after each person's
        ''' rows instead of once at the end.
        ''' </summary>
        Friend WithEvents ReportFooter As ReportFooterBand
        Friend WithEvents XrLabel10 As XRLabel

        Public Sub New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Me.TopMargin = New TopMarginBand()
            Me.Detail = New DetailBand()
            Me.BottomMargin = New BottomMarginBand()
            Me.XrLabel1 = New XRLabel()
            Me.XrLabel2 = New XRLabel()
            Me.XrLabel3 = New XRLabel()
            Me.XrLabel4 = New XRLabel()
            Me.Detail1 = New DetailBand()
            Me.DetailReport = New DetailReportBand()
            Me.XrLabel5 = New XRLabel()
            Me.XrLabel6 = New XRLabel()
            Me.XrLabel7 = New XRLabel()
            Me.XrLabel8 = New XRLabel()
            Me.XrLabel9 = New XRLabel()
            Me.ReportFooter = New ReportFooterBand()
            Me.XrLabel10 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.Company")})
            Me.XrLabel1.LocationF = New PointF(0!, 0!)
            Me.XrLabel1.SizeF = New SizeF(627!, 25!)
            Me.XrLabel1.TextAlignment = TextAlignment.TopRight
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.نام")})
            Me.XrLabel2.LocationF = New PointF(0!, 25!)
            Me.XrLabel2.SizeF = New SizeF(627!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.Date")})
            Me.XrLabel3.LocationF = New PointF(0!, 50!)
            Me.XrLabel3.SizeF = New SizeF(627!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.ReportDate")})
            Me.XrLabel4.LocationF = New PointF(0!, 75!)
            Me.XrLabel4.SizeF = New SizeF(627!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4})
            Me.Detail.HeightF = 110!
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.Info_ReportDetail.Date")})
            Me.XrLabel5.LocationF = New PointF(501.6!, 0!)
            Me.XrLabel5.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.Info_ReportDetail.بدهکار")})
            Me.XrLabel6.LocationF = New PointF(376.2!, 0!)
            Me.XrLabel6.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.Info_ReportDetail.بستانکار")})
            Me.XrLabel7.LocationF = New PointF(250.8!, 0!)
            Me.XrLabel7.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.Info_ReportDetail.سود/زیان")})
            Me.XrLabel8.LocationF = New PointF(125.4!, 0!)
            Me.XrLabel8.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'XrLabel9
            Me.XrLabel9.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.Info_ReportDetail.Comment")})
            Me.XrLabel9.LocationF = New PointF(0!, 0!)
            Me.XrLabel9.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel9.TextAlignment = TextAlignment.TopRight
            'Detail1
            Me.Detail1.Controls.AddRange(New XRControl() {Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9})
            Me.Detail1.HeightF = 25!
            'XrLabel10
            Me.XrLabel10.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Info.Total")})
            Me.XrLabel10.LocationF = New PointF(0!, 5!)
            Me.XrLabel10.SizeF = New SizeF(627!, 25!)
            Me.XrLabel10.TextAlignment = TextAlignment.TopRight
            'ReportFooter
            Me.ReportFooter.Controls.AddRange(New XRControl() {Me.XrLabel10})
            Me.ReportFooter.HeightF = 35!
            'DetailReport
            Me.DetailReport.Bands.AddRange(New Band() {Me.Detail1, Me.ReportFooter})
            Me.DetailReport.DataMember = "Info.Info_ReportDetail"
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'GozareshShakhs
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.DetailReport, Me.BottomMargin})
            Me.DataMember = "Info"
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
