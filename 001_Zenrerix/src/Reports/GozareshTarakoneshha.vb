Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The transactions report, previewed by rptTarakonesh over GozareshTarakoneshhaDataSet, with the
    ''' opening and closing balances.
    ''' </summary>
    Public Class GozareshTarakoneshha
        Inherits XtraReport

        Friend WithEvents TopMargin As TopMarginBand
        ''' <summary>
        ''' Holds the five header labels bound to the Report table, the report's DataMember; the
        ''' opening balance Saldo0 sits last, at y 100.
        ''' </summary>
        Friend WithEvents Detail As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        Friend WithEvents XrLabel1 As XRLabel
        Friend WithEvents XrLabel2 As XRLabel
        Friend WithEvents XrLabel3 As XRLabel
        Friend WithEvents XrLabel4 As XRLabel
        Friend WithEvents XrLabel5 As XRLabel
        Friend WithEvents Detail1 As DetailBand
        ''' <summary>
        ''' Bound to the Result table directly with no relation, so all transaction rows print under
        ''' each Report row; its eight 121.12-wide columns span the 969 landscape width, right to
        ''' left.
        ''' </summary>
        Friend WithEvents DetailReport As DetailReportBand
        Friend WithEvents XrLabel6 As XRLabel
        Friend WithEvents XrLabel7 As XRLabel
        Friend WithEvents XrLabel8 As XRLabel
        Friend WithEvents XrLabel9 As XRLabel
        Friend WithEvents XrLabel10 As XRLabel
        Friend WithEvents XrLabel11 As XRLabel
        Friend WithEvents XrLabel12 As XRLabel
        Friend WithEvents XrLabel13 As XRLabel
        ''' <summary>
        ''' Sits inside DetailReport and binds Report.SaldoN, so the closing balance prints after
        ''' the transaction rows, as Saldo0 opens them in the header.
        ''' </summary>
        Friend WithEvents ReportFooter As ReportFooterBand
        Friend WithEvents XrLabel14 As XRLabel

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
            Me.XrLabel5 = New XRLabel()
            Me.Detail1 = New DetailBand()
            Me.DetailReport = New DetailReportBand()
            Me.XrLabel6 = New XRLabel()
            Me.XrLabel7 = New XRLabel()
            Me.XrLabel8 = New XRLabel()
            Me.XrLabel9 = New XRLabel()
            Me.XrLabel10 = New XRLabel()
            Me.XrLabel11 = New XRLabel()
            Me.XrLabel12 = New XRLabel()
            Me.XrLabel13 = New XRLabel()
            Me.ReportFooter = New ReportFooterBand()
            Me.XrLabel14 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Report.company")})
            Me.XrLabel1.LocationF = New PointF(0!, 0!)
            Me.XrLabel1.SizeF = New SizeF(969!, 25!)
            Me.XrLabel1.TextAlignment = TextAlignment.TopRight
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Report.TimeSpan")})
            Me.XrLabel2.LocationF = New PointF(0!, 25!)
            Me.XrLabel2.SizeF = New SizeF(969!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Report.حساب")})
            Me.XrLabel3.LocationF = New PointF(0!, 50!)
            Me.XrLabel3.SizeF = New SizeF(969!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Report.PrintDate")})
            Me.XrLabel4.LocationF = New PointF(0!, 75!)
            Me.XrLabel4.SizeF = New SizeF(969!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Report.Saldo0")})
            Me.XrLabel5.LocationF = New PointF(0!, 100!)
            Me.XrLabel5.SizeF = New SizeF(969!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5})
            Me.Detail.HeightF = 135!
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Result.Date")})
            Me.XrLabel6.LocationF = New PointF(847.88!, 0!)
            Me.XrLabel6.SizeF = New SizeF(121.12!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Result.عنوان")})
            Me.XrLabel7.LocationF = New PointF(726.75!, 0!)
            Me.XrLabel7.SizeF = New SizeF(121.12!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Result.طرف حساب")})
            Me.XrLabel8.LocationF = New PointF(605.62!, 0!)
            Me.XrLabel8.SizeF = New SizeF(121.12!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'XrLabel9
            Me.XrLabel9.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Result.حساب")})
            Me.XrLabel9.LocationF = New PointF(484.5!, 0!)
            Me.XrLabel9.SizeF = New SizeF(121.12!, 25!)
            Me.XrLabel9.TextAlignment = TextAlignment.TopRight
            'XrLabel10
            Me.XrLabel10.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Result.Debit")})
            Me.XrLabel10.LocationF = New PointF(363.38!, 0!)
            Me.XrLabel10.SizeF = New SizeF(121.12!, 25!)
            Me.XrLabel10.TextAlignment = TextAlignment.TopRight
            'XrLabel11
            Me.XrLabel11.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Result.Credit")})
            Me.XrLabel11.LocationF = New PointF(242.25!, 0!)
            Me.XrLabel11.SizeF = New SizeF(121.12!, 25!)
            Me.XrLabel11.TextAlignment = TextAlignment.TopRight
            'XrLabel12
            Me.XrLabel12.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Result.مانده")})
            Me.XrLabel12.LocationF = New PointF(121.12!, 0!)
            Me.XrLabel12.SizeF = New SizeF(121.12!, 25!)
            Me.XrLabel12.TextAlignment = TextAlignment.TopRight
            'XrLabel13
            Me.XrLabel13.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Result.Comments")})
            Me.XrLabel13.LocationF = New PointF(0!, 0!)
            Me.XrLabel13.SizeF = New SizeF(121.12!, 25!)
            Me.XrLabel13.TextAlignment = TextAlignment.TopRight
            'Detail1
            Me.Detail1.Controls.AddRange(New XRControl() {Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13})
            Me.Detail1.HeightF = 25!
            'XrLabel14
            Me.XrLabel14.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Report.SaldoN")})
            Me.XrLabel14.LocationF = New PointF(0!, 5!)
            Me.XrLabel14.SizeF = New SizeF(969!, 25!)
            Me.XrLabel14.TextAlignment = TextAlignment.TopRight
            'ReportFooter
            Me.ReportFooter.Controls.AddRange(New XRControl() {Me.XrLabel14})
            Me.ReportFooter.HeightF = 35!
            'DetailReport
            Me.DetailReport.Bands.AddRange(New Band() {Me.Detail1, Me.ReportFooter})
            Me.DetailReport.DataMember = "Result"
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'GozareshTarakoneshha
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.DetailReport, Me.BottomMargin})
            Me.DataMember = "Report"
            Me.Landscape = True
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
