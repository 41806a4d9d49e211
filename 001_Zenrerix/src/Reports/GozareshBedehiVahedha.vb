Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The units debt report, previewed by rptBedehiVahedha over GozareshBedehiVahedhaDataSet.
    ''' </summary>
    Public Class GozareshBedehiVahedha
        Inherits XtraReport

        ''' <summary>
        ''' Each band and label is created, bound and placed in InitializeComponent; WithEvents lets
        ''' handlers attach to them with Handles clauses.
        ''' </summary>
        Friend WithEvents TopMargin As TopMarginBand
        Friend WithEvents Detail As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        Friend WithEvents XrLabel1 As XRLabel
        Friend WithEvents XrLabel2 As XRLabel
        Friend WithEvents XrLabel3 As XRLabel
        Friend WithEvents XrLabel4 As XRLabel
        ''' <summary>
        ''' Detail1 sits inside DetailReport, which repeats it once for each DebitDetailsTable row,
        ''' while Detail prints the DebitListTable heading fields once for each of its rows.
        ''' </summary>
        Friend WithEvents Detail1 As DetailBand
        Friend WithEvents DetailReport As DetailReportBand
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

        ''' <summary>
        ''' Bindings, DataMember values and the landscape A4 page are all set here, so a data source
        ''' holding DebitListTable and DebitDetailsTable can be assigned right after construction.
        ''' </summary>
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
            Me.XrLabel10 = New XRLabel()
            Me.XrLabel11 = New XRLabel()
            Me.XrLabel12 = New XRLabel()
            Me.XrLabel13 = New XRLabel()
            Me.XrLabel14 = New XRLabel()
            Me.XrLabel15 = New XRLabel()
            Me.XrLabel16 = New XRLabel()
            Me.XrLabel17 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitListTable.ComplexName")})
            Me.XrLabel1.LocationF = New PointF(0!, 0!)
            Me.XrLabel1.SizeF = New SizeF(969!, 25!)
            Me.XrLabel1.TextAlignment = TextAlignment.TopRight
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitListTable.DebitList")})
            Me.XrLabel2.LocationF = New PointF(0!, 25!)
            Me.XrLabel2.SizeF = New SizeF(969!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitListTable.Period")})
            Me.XrLabel3.LocationF = New PointF(0!, 50!)
            Me.XrLabel3.SizeF = New SizeF(969!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitListTable.PrintDate")})
            Me.XrLabel4.LocationF = New PointF(0!, 75!)
            Me.XrLabel4.SizeF = New SizeF(969!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4})
            Me.Detail.HeightF = 110!
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.گروه")})
            Me.XrLabel5.LocationF = New PointF(894.46!, 0!)
            Me.XrLabel5.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.واحد")})
            Me.XrLabel6.LocationF = New PointF(819.92!, 0!)
            Me.XrLabel6.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.OwnerTenantTitle")})
            Me.XrLabel7.LocationF = New PointF(745.38!, 0!)
            Me.XrLabel7.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.مشخصات")})
            Me.XrLabel8.LocationF = New PointF(670.85!, 0!)
            Me.XrLabel8.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'XrLabel9
            Me.XrLabel9.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.TotalDebit")})
            Me.XrLabel9.LocationF = New PointF(596.31!, 0!)
            Me.XrLabel9.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel9.TextAlignment = TextAlignment.TopRight
            'XrLabel10
            Me.XrLabel10.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.ماهیانه")})
            Me.XrLabel10.LocationF = New PointF(521.77!, 0!)
            Me.XrLabel10.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel10.TextAlignment = TextAlignment.TopRight
            'XrLabel11
            Me.XrLabel11.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.JariAmount")})
            Me.XrLabel11.LocationF = New PointF(447.23!, 0!)
            Me.XrLabel11.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel11.TextAlignment = TextAlignment.TopRight
            'XrLabel12
            Me.XrLabel12.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.MonthlyAndJari")})
            Me.XrLabel12.LocationF = New PointF(372.69!, 0!)
            Me.XrLabel12.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel12.TextAlignment = TextAlignment.TopRight
            'XrLabel13
            Me.XrLabel13.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.OmraniAmount")})
            Me.XrLabel13.LocationF = New PointF(298.15!, 0!)
            Me.XrLabel13.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel13.TextAlignment = TextAlignment.TopRight
            'XrLabel14
            Me.XrLabel14.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.OtherAmount")})
            Me.XrLabel14.LocationF = New PointF(223.62!, 0!)
            Me.XrLabel14.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel14.TextAlignment = TextAlignment.TopRight
            'XrLabel15
            Me.XrLabel15.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.PersonCredit")})
            Me.XrLabel15.LocationF = New PointF(149.08!, 0!)
            Me.XrLabel15.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel15.TextAlignment = TextAlignment.TopRight
            'XrLabel16
            Me.XrLabel16.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.DebitDetailsText")})
            Me.XrLabel16.LocationF = New PointF(74.54!, 0!)
            Me.XrLabel16.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel16.TextAlignment = TextAlignment.TopRight
            'XrLabel17
            Me.XrLabel17.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "DebitDetailsTable.قابل پرداخت")})
            Me.XrLabel17.LocationF = New PointF(0!, 0!)
            Me.XrLabel17.SizeF = New SizeF(74.54!, 25!)
            Me.XrLabel17.TextAlignment = TextAlignment.TopRight
            'Detail1
            Me.Detail1.Controls.AddRange(New XRControl() {Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16, Me.XrLabel17})
            Me.Detail1.HeightF = 25!
            'DetailReport
            Me.DetailReport.Bands.AddRange(New Band() {Me.Detail1})
            Me.DetailReport.DataMember = "DebitDetailsTable"
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'GozareshBedehiVahedha
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.DetailReport, Me.BottomMargin})
            Me.DataMember = "DebitListTable"
            Me.Landscape = True
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
