Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The monthly charge bill, previewed or exported to PDF by optGhabzCharge over GhabzChargeDataSet:
    ''' for each GhabzDT row its header and, by GhabzNO, the sections of that bill.
    ''' </summary>
    Public Class GhabzCharge
        Inherits XtraReport

        ''' <summary>
        ''' Both margins are 100 high on A4 paper. Every section splits the same width of 627 among
        ''' its cells: two of 313.5, three of 209, four of 156.75, five of 125.4, or six of 104.5.
        ''' </summary>
        Friend WithEvents TopMargin As TopMarginBand
        ''' <summary>
        ''' Detail prints once per GhabzDT row, the report's DataMember. Its first row holds caption
        ''' and title, the second number and unit area, and the third the created date alone at
        ''' right; a height of 85 leaves 10 below that row.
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
        ''' Each DetailReport has a DataMember of the form GhabzDT.&lt;relation&gt;, and its labels
        ''' bind to that path plus a column, so the data set needs a relation of exactly that name
        ''' out of GhabzDT; renaming it means changing the DataMember and every binding under it.
        ''' This section fills a three-by-five grid of 25-high rows, hence a height of 125.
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
        Friend WithEvents XrLabel14 As XRLabel
        Friend WithEvents XrLabel15 As XRLabel
        Friend WithEvents XrLabel16 As XRLabel
        Friend WithEvents XrLabel17 As XRLabel
        Friend WithEvents XrLabel18 As XRLabel
        Friend WithEvents XrLabel19 As XRLabel
        Friend WithEvents XrLabel20 As XRLabel
        Friend WithEvents Detail2 As DetailBand
        ''' <summary>
        ''' The owner and tenant sections (DetailReport1, DetailReport2) share one five-cell row.
        ''' Both bind their second cell to a Persian-named column, which must match character for
        ''' character, spaces included.
        ''' </summary>
        Friend WithEvents DetailReport1 As DetailReportBand
        Friend WithEvents XrLabel21 As XRLabel
        Friend WithEvents XrLabel22 As XRLabel
        Friend WithEvents XrLabel23 As XRLabel
        Friend WithEvents XrLabel24 As XRLabel
        Friend WithEvents XrLabel25 As XRLabel
        Friend WithEvents Detail3 As DetailBand
        Friend WithEvents DetailReport2 As DetailReportBand
        Friend WithEvents XrLabel26 As XRLabel
        Friend WithEvents XrLabel27 As XRLabel
        Friend WithEvents XrLabel28 As XRLabel
        Friend WithEvents XrLabel29 As XRLabel
        Friend WithEvents XrLabel30 As XRLabel
        Friend WithEvents Detail4 As DetailBand
        ''' <summary>
        ''' Seven fields in a four-column grid leave the second row's leftmost cell blank, giving
        ''' two rows and a height of 50.
        ''' </summary>
        Friend WithEvents DetailReport3 As DetailReportBand
        Friend WithEvents XrLabel31 As XRLabel
        Friend WithEvents XrLabel32 As XRLabel
        Friend WithEvents XrLabel33 As XRLabel
        Friend WithEvents XrLabel34 As XRLabel
        Friend WithEvents XrLabel35 As XRLabel
        Friend WithEvents XrLabel36 As XRLabel
        Friend WithEvents XrLabel37 As XRLabel
        Friend WithEvents Detail5 As DetailBand
        Friend WithEvents DetailReport4 As DetailReportBand
        Friend WithEvents XrLabel38 As XRLabel
        Friend WithEvents XrLabel39 As XRLabel
        Friend WithEvents Detail6 As DetailBand
        ''' <summary>
        ''' DetailReport5 to DetailReport9 each print Caption, ChargeCreatedDate, AmountNumber and
        ''' DueNumber in the same four cells, over different relations. A GhabzDT row with no child
        ''' rows in a relation prints nothing for that section.
        ''' </summary>
        Friend WithEvents DetailReport5 As DetailReportBand
        Friend WithEvents XrLabel40 As XRLabel
        Friend WithEvents XrLabel41 As XRLabel
        Friend WithEvents XrLabel42 As XRLabel
        Friend WithEvents XrLabel43 As XRLabel
        Friend WithEvents Detail7 As DetailBand
        Friend WithEvents DetailReport6 As DetailReportBand
        Friend WithEvents XrLabel44 As XRLabel
        Friend WithEvents XrLabel45 As XRLabel
        Friend WithEvents XrLabel46 As XRLabel
        Friend WithEvents XrLabel47 As XRLabel
        Friend WithEvents Detail8 As DetailBand
        Friend WithEvents DetailReport7 As DetailReportBand
        Friend WithEvents XrLabel48 As XRLabel
        Friend WithEvents XrLabel49 As XRLabel
        Friend WithEvents XrLabel50 As XRLabel
        Friend WithEvents XrLabel51 As XRLabel
        Friend WithEvents Detail9 As DetailBand
        Friend WithEvents DetailReport8 As DetailReportBand
        Friend WithEvents XrLabel52 As XRLabel
        Friend WithEvents XrLabel53 As XRLabel
        Friend WithEvents XrLabel54 As XRLabel
        Friend WithEvents XrLabel55 As XRLabel
        Friend WithEvents Detail10 As DetailBand
        Friend WithEvents DetailReport9 As DetailReportBand
        Friend WithEvents XrLabel56 As XRLabel
        Friend WithEvents XrLabel57 As XRLabel
        Friend WithEvents XrLabel58 As XRLabel
        Friend WithEvents XrLabel59 As XRLabel
        Friend WithEvents Detail11 As DetailBand
        ''' <summary>
        ''' The expense and unit-asset sections use six cells of 104.5, running right to left from
        ''' 522.5.
        ''' </summary>
        Friend WithEvents DetailReport10 As DetailReportBand
        Friend WithEvents XrLabel60 As XRLabel
        Friend WithEvents XrLabel61 As XRLabel
        Friend WithEvents XrLabel62 As XRLabel
        Friend WithEvents XrLabel63 As XRLabel
        Friend WithEvents XrLabel64 As XRLabel
        Friend WithEvents XrLabel65 As XRLabel
        Friend WithEvents Detail12 As DetailBand
        Friend WithEvents DetailReport11 As DetailReportBand
        Friend WithEvents XrLabel66 As XRLabel
        Friend WithEvents XrLabel67 As XRLabel
        Friend WithEvents XrLabel68 As XRLabel
        Friend WithEvents XrLabel69 As XRLabel
        Friend WithEvents XrLabel70 As XRLabel
        Friend WithEvents XrLabel71 As XRLabel
        Friend WithEvents Detail13 As DetailBand
        Friend WithEvents DetailReport12 As DetailReportBand
        Friend WithEvents XrLabel72 As XRLabel
        Friend WithEvents XrLabel73 As XRLabel
        Friend WithEvents XrLabel74 As XRLabel
        Friend WithEvents Detail14 As DetailBand
        Friend WithEvents DetailReport13 As DetailReportBand
        Friend WithEvents XrLabel75 As XRLabel
        Friend WithEvents XrLabel76 As XRLabel
        Friend WithEvents XrLabel77 As XRLabel
        Friend WithEvents XrLabel78 As XRLabel
        Friend WithEvents Detail15 As DetailBand
        Friend WithEvents DetailReport14 As DetailReportBand
        Friend WithEvents XrLabel79 As XRLabel
        Friend WithEvents Detail16 As DetailBand
        ''' <summary>
        ''' The warning and memo sections each print one full-width label, 627 wide, per child row.
        ''' </summary>
        Friend WithEvents DetailReport15 As DetailReportBand
        Friend WithEvents XrLabel80 As XRLabel

        ''' <summary>
        ''' The constructor only builds the layout: it sets DataMember to GhabzDT but no DataSource,
        ''' so bindings resolve once a data set holding GhabzDT and its relations is assigned.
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
            Me.XrLabel14 = New XRLabel()
            Me.XrLabel15 = New XRLabel()
            Me.XrLabel16 = New XRLabel()
            Me.XrLabel17 = New XRLabel()
            Me.XrLabel18 = New XRLabel()
            Me.XrLabel19 = New XRLabel()
            Me.XrLabel20 = New XRLabel()
            Me.Detail2 = New DetailBand()
            Me.DetailReport1 = New DetailReportBand()
            Me.XrLabel21 = New XRLabel()
            Me.XrLabel22 = New XRLabel()
            Me.XrLabel23 = New XRLabel()
            Me.XrLabel24 = New XRLabel()
            Me.XrLabel25 = New XRLabel()
            Me.Detail3 = New DetailBand()
            Me.DetailReport2 = New DetailReportBand()
            Me.XrLabel26 = New XRLabel()
            Me.XrLabel27 = New XRLabel()
            Me.XrLabel28 = New XRLabel()
            Me.XrLabel29 = New XRLabel()
            Me.XrLabel30 = New XRLabel()
            Me.Detail4 = New DetailBand()
            Me.DetailReport3 = New DetailReportBand()
            Me.XrLabel31 = New XRLabel()
            Me.XrLabel32 = New XRLabel()
            Me.XrLabel33 = New XRLabel()
            Me.XrLabel34 = New XRLabel()
            Me.XrLabel35 = New XRLabel()
            Me.XrLabel36 = New XRLabel()
            Me.XrLabel37 = New XRLabel()
            Me.Detail5 = New DetailBand()
            Me.DetailReport4 = New DetailReportBand()
            Me.XrLabel38 = New XRLabel()
            Me.XrLabel39 = New XRLabel()
            Me.Detail6 = New DetailBand()
            Me.DetailReport5 = New DetailReportBand()
            Me.XrLabel40 = New XRLabel()
            Me.XrLabel41 = New XRLabel()
            Me.XrLabel42 = New XRLabel()
            Me.XrLabel43 = New XRLabel()
            Me.Detail7 = New DetailBand()
            Me.DetailReport6 = New DetailReportBand()
            Me.XrLabel44 = New XRLabel()
            Me.XrLabel45 = New XRLabel()
            Me.XrLabel46 = New XRLabel()
            Me.XrLabel47 = New XRLabel()
            Me.Detail8 = New DetailBand()
            Me.DetailReport7 = New DetailReportBand()
            Me.XrLabel48 = New XRLabel()
            Me.XrLabel49 = New XRLabel()
            Me.XrLabel50 = New XRLabel()
            Me.XrLabel51 = New XRLabel()
            Me.Detail9 = New DetailBand()
            Me.DetailReport8 = New DetailReportBand()
            Me.XrLabel52 = New XRLabel()
            Me.XrLabel53 = New XRLabel()
            Me.XrLabel54 = New XRLabel()
            Me.XrLabel55 = New XRLabel()
            Me.Detail10 = New DetailBand()
            Me.DetailReport9 = New DetailReportBand()
            Me.XrLabel56 = New XRLabel()
            Me.XrLabel57 = New XRLabel()
            Me.XrLabel58 = New XRLabel()
            Me.XrLabel59 = New XRLabel()
            Me.Detail11 = New DetailBand()
            Me.DetailReport10 = New DetailReportBand()
            Me.XrLabel60 = New XRLabel()
            Me.XrLabel61 = New XRLabel()
            Me.XrLabel62 = New XRLabel()
            Me.XrLabel63 = New XRLabel()
            Me.XrLabel64 = New XRLabel()
            Me.XrLabel65 = New XRLabel()
            Me.Detail12 = New DetailBand()
            Me.DetailReport11 = New DetailReportBand()
            Me.XrLabel66 = New XRLabel()
            Me.XrLabel67 = New XRLabel()
            Me.XrLabel68 = New XRLabel()
            Me.XrLabel69 = New XRLabel()
            Me.XrLabel70 = New XRLabel()
            Me.XrLabel71 = New XRLabel()
            Me.Detail13 = New DetailBand()
            Me.DetailReport12 = New DetailReportBand()
            Me.XrLabel72 = New XRLabel()
            Me.XrLabel73 = New XRLabel()
            Me.XrLabel74 = New XRLabel()
            Me.Detail14 = New DetailBand()
            Me.DetailReport13 = New DetailReportBand()
            Me.XrLabel75 = New XRLabel()
            Me.XrLabel76 = New XRLabel()
            Me.XrLabel77 = New XRLabel()
            Me.XrLabel78 = New XRLabel()
            Me.Detail15 = New DetailBand()
            Me.DetailReport14 = New DetailReportBand()
            Me.XrLabel79 = New XRLabel()
            Me.Detail16 = New DetailBand()
            Me.DetailReport15 = New DetailReportBand()
            Me.XrLabel80 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzCaption")})
            Me.XrLabel1.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel1.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel1.TextAlignment = TextAlignment.TopRight
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzTitle")})
            Me.XrLabel2.LocationF = New PointF(0!, 0!)
            Me.XrLabel2.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzNO")})
            Me.XrLabel3.LocationF = New PointF(313.5!, 25!)
            Me.XrLabel3.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.UnitArea")})
            Me.XrLabel4.LocationF = New PointF(0!, 25!)
            Me.XrLabel4.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzCreatedDate")})
            Me.XrLabel5.LocationF = New PointF(313.5!, 50!)
            Me.XrLabel5.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5})
            Me.Detail.HeightF = 85!
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.UnitNumber")})
            Me.XrLabel6.LocationF = New PointF(418!, 0!)
            Me.XrLabel6.SizeF = New SizeF(209!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.TelephoneNumber")})
            Me.XrLabel7.LocationF = New PointF(209!, 0!)
            Me.XrLabel7.SizeF = New SizeF(209!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.Mobile")})
            Me.XrLabel8.LocationF = New PointF(0!, 0!)
            Me.XrLabel8.SizeF = New SizeF(209!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'XrLabel9
            Me.XrLabel9.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.Address")})
            Me.XrLabel9.LocationF = New PointF(418!, 25!)
            Me.XrLabel9.SizeF = New SizeF(209!, 25!)
            Me.XrLabel9.TextAlignment = TextAlignment.TopRight
            'XrLabel10
            Me.XrLabel10.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.PostalCode")})
            Me.XrLabel10.LocationF = New PointF(209!, 25!)
            Me.XrLabel10.SizeF = New SizeF(209!, 25!)
            Me.XrLabel10.TextAlignment = TextAlignment.TopRight
            'XrLabel11
            Me.XrLabel11.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.Room")})
            Me.XrLabel11.LocationF = New PointF(0!, 25!)
            Me.XrLabel11.SizeF = New SizeF(209!, 25!)
            Me.XrLabel11.TextAlignment = TextAlignment.TopRight
            'XrLabel12
            Me.XrLabel12.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.Parking")})
            Me.XrLabel12.LocationF = New PointF(418!, 50!)
            Me.XrLabel12.SizeF = New SizeF(209!, 25!)
            Me.XrLabel12.TextAlignment = TextAlignment.TopRight
            'XrLabel13
            Me.XrLabel13.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.AreaSize")})
            Me.XrLabel13.LocationF = New PointF(209!, 50!)
            Me.XrLabel13.SizeF = New SizeF(209!, 25!)
            Me.XrLabel13.TextAlignment = TextAlignment.TopRight
            'XrLabel14
            Me.XrLabel14.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.FinanceName")})
            Me.XrLabel14.LocationF = New PointF(0!, 50!)
            Me.XrLabel14.SizeF = New SizeF(209!, 25!)
            Me.XrLabel14.TextAlignment = TextAlignment.TopRight
            'XrLabel15
            Me.XrLabel15.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.MasterOrTenantName")})
            Me.XrLabel15.LocationF = New PointF(418!, 75!)
            Me.XrLabel15.SizeF = New SizeF(209!, 25!)
            Me.XrLabel15.TextAlignment = TextAlignment.TopRight
            'XrLabel16
            Me.XrLabel16.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.BuildingName")})
            Me.XrLabel16.LocationF = New PointF(209!, 75!)
            Me.XrLabel16.SizeF = New SizeF(209!, 25!)
            Me.XrLabel16.TextAlignment = TextAlignment.TopRight
            'XrLabel17
            Me.XrLabel17.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.Responserty")})
            Me.XrLabel17.LocationF = New PointF(0!, 75!)
            Me.XrLabel17.SizeF = New SizeF(209!, 25!)
            Me.XrLabel17.TextAlignment = TextAlignment.TopRight
            'XrLabel18
            Me.XrLabel18.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.AreaName")})
            Me.XrLabel18.LocationF = New PointF(418!, 100!)
            Me.XrLabel18.SizeF = New SizeF(209!, 25!)
            Me.XrLabel18.TextAlignment = TextAlignment.TopRight
            'XrLabel19
            Me.XrLabel19.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.ReferencePersonFullName")})
            Me.XrLabel19.LocationF = New PointF(209!, 100!)
            Me.XrLabel19.SizeF = New SizeF(209!, 25!)
            Me.XrLabel19.TextAlignment = TextAlignment.TopRight
            'XrLabel20
            Me.XrLabel20.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_PersonFullName.ReferenceMobile")})
            Me.XrLabel20.LocationF = New PointF(0!, 100!)
            Me.XrLabel20.SizeF = New SizeF(209!, 25!)
            Me.XrLabel20.TextAlignment = TextAlignment.TopRight
            'Detail1
            Me.Detail1.Controls.AddRange(New XRControl() {Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16, Me.XrLabel17, Me.XrLabel18, Me.XrLabel19, Me.XrLabel20})
            Me.Detail1.HeightF = 125!
            'DetailReport
            Me.DetailReport.Bands.AddRange(New Band() {Me.Detail1})
            Me.DetailReport.DataMember = "GhabzDT.GhabzDT_PersonFullName"
            'XrLabel21
            Me.XrLabel21.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzOwnerDT.FullName")})
            Me.XrLabel21.LocationF = New PointF(501.6!, 0!)
            Me.XrLabel21.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel21.TextAlignment = TextAlignment.TopRight
            'XrLabel22
            Me.XrLabel22.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzOwnerDT.مجموع بدهی های جاری گذشته مالک")})
            Me.XrLabel22.LocationF = New PointF(376.2!, 0!)
            Me.XrLabel22.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel22.TextAlignment = TextAlignment.TopRight
            'XrLabel23
            Me.XrLabel23.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzOwnerDT.Room")})
            Me.XrLabel23.LocationF = New PointF(250.8!, 0!)
            Me.XrLabel23.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel23.TextAlignment = TextAlignment.TopRight
            'XrLabel24
            Me.XrLabel24.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzOwnerDT.Area")})
            Me.XrLabel24.LocationF = New PointF(125.4!, 0!)
            Me.XrLabel24.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel24.TextAlignment = TextAlignment.TopRight
            'XrLabel25
            Me.XrLabel25.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzOwnerDT.TotalVRTier")})
            Me.XrLabel25.LocationF = New PointF(0!, 0!)
            Me.XrLabel25.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel25.TextAlignment = TextAlignment.TopRight
            'Detail2
            Me.Detail2.Controls.AddRange(New XRControl() {Me.XrLabel21, Me.XrLabel22, Me.XrLabel23, Me.XrLabel24, Me.XrLabel25})
            Me.Detail2.HeightF = 25!
            'DetailReport1
            Me.DetailReport1.Bands.AddRange(New Band() {Me.Detail2})
            Me.DetailReport1.DataMember = "GhabzDT.GhabzDT_GhabzOwnerDT"
            'XrLabel26
            Me.XrLabel26.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzTenantDT.FullName")})
            Me.XrLabel26.LocationF = New PointF(501.6!, 0!)
            Me.XrLabel26.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel26.TextAlignment = TextAlignment.TopRight
            'XrLabel27
            Me.XrLabel27.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzTenantDT.مجموع بدهی های جاری گذشته مالک")})
            Me.XrLabel27.LocationF = New PointF(376.2!, 0!)
            Me.XrLabel27.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel27.TextAlignment = TextAlignment.TopRight
            'XrLabel28
            Me.XrLabel28.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzTenantDT.Room")})
            Me.XrLabel28.LocationF = New PointF(250.8!, 0!)
            Me.XrLabel28.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel28.TextAlignment = TextAlignment.TopRight
            'XrLabel29
            Me.XrLabel29.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzTenantDT.Area")})
            Me.XrLabel29.LocationF = New PointF(125.4!, 0!)
            Me.XrLabel29.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel29.TextAlignment = TextAlignment.TopRight
            'XrLabel30
            Me.XrLabel30.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzTenantDT.TotalVRTier")})
            Me.XrLabel30.LocationF = New PointF(0!, 0!)
            Me.XrLabel30.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel30.TextAlignment = TextAlignment.TopRight
            'Detail3
            Me.Detail3.Controls.AddRange(New XRControl() {Me.XrLabel26, Me.XrLabel27, Me.XrLabel28, Me.XrLabel29, Me.XrLabel30})
            Me.Detail3.HeightF = 25!
            'DetailReport2
            Me.DetailReport2.Bands.AddRange(New Band() {Me.Detail3})
            Me.DetailReport2.DataMember = "GhabzDT.GhabzDT_GhabzTenantDT"
            'XrLabel31
            Me.XrLabel31.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzInfoDT.FullName")})
            Me.XrLabel31.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel31.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel31.TextAlignment = TextAlignment.TopRight
            'XrLabel32
            Me.XrLabel32.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzInfoDT.Mobile")})
            Me.XrLabel32.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel32.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel32.TextAlignment = TextAlignment.TopRight
            'XrLabel33
            Me.XrLabel33.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzInfoDT.PostalCode")})
            Me.XrLabel33.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel33.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel33.TextAlignment = TextAlignment.TopRight
            'XrLabel34
            Me.XrLabel34.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzInfoDT.TotalArea")})
            Me.XrLabel34.LocationF = New PointF(0!, 0!)
            Me.XrLabel34.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel34.TextAlignment = TextAlignment.TopRight
            'XrLabel35
            Me.XrLabel35.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzInfoDT.Room")})
            Me.XrLabel35.LocationF = New PointF(470.25!, 25!)
            Me.XrLabel35.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel35.TextAlignment = TextAlignment.TopRight
            'XrLabel36
            Me.XrLabel36.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzInfoDT.Area")})
            Me.XrLabel36.LocationF = New PointF(313.5!, 25!)
            Me.XrLabel36.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel36.TextAlignment = TextAlignment.TopRight
            'XrLabel37
            Me.XrLabel37.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzInfoDT.TotalVRTier")})
            Me.XrLabel37.LocationF = New PointF(156.75!, 25!)
            Me.XrLabel37.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel37.TextAlignment = TextAlignment.TopRight
            'Detail4
            Me.Detail4.Controls.AddRange(New XRControl() {Me.XrLabel31, Me.XrLabel32, Me.XrLabel33, Me.XrLabel34, Me.XrLabel35, Me.XrLabel36, Me.XrLabel37})
            Me.Detail4.HeightF = 50!
            'DetailReport3
            Me.DetailReport3.Bands.AddRange(New Band() {Me.Detail4})
            Me.DetailReport3.DataMember = "GhabzDT.GhabzDT_GhabzInfoDT"
            'XrLabel38
            Me.XrLabel38.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzChargeFormulaDT.CostCalcTitle")})
            Me.XrLabel38.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel38.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel38.TextAlignment = TextAlignment.TopRight
            'XrLabel39
            Me.XrLabel39.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzChargeFormulaDT.GroupFormula")})
            Me.XrLabel39.LocationF = New PointF(0!, 0!)
            Me.XrLabel39.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel39.TextAlignment = TextAlignment.TopRight
            'Detail5
            Me.Detail5.Controls.AddRange(New XRControl() {Me.XrLabel38, Me.XrLabel39})
            Me.Detail5.HeightF = 25!
            'DetailReport4
            Me.DetailReport4.Bands.AddRange(New Band() {Me.Detail5})
            Me.DetailReport4.DataMember = "GhabzDT.GhabzDT_GhabzChargeFormulaDT"
            'XrLabel40
            Me.XrLabel40.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDuesJariDT.Caption")})
            Me.XrLabel40.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel40.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel40.TextAlignment = TextAlignment.TopRight
            'XrLabel41
            Me.XrLabel41.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDuesJariDT.ChargeCreatedDate")})
            Me.XrLabel41.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel41.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel41.TextAlignment = TextAlignment.TopRight
            'XrLabel42
            Me.XrLabel42.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDuesJariDT.AmountNumber")})
            Me.XrLabel42.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel42.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel42.TextAlignment = TextAlignment.TopRight
            'XrLabel43
            Me.XrLabel43.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDuesJariDT.DueNumber")})
            Me.XrLabel43.LocationF = New PointF(0!, 0!)
            Me.XrLabel43.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel43.TextAlignment = TextAlignment.TopRight
            'Detail6
            Me.Detail6.Controls.AddRange(New XRControl() {Me.XrLabel40, Me.XrLabel41, Me.XrLabel42, Me.XrLabel43})
            Me.Detail6.HeightF = 25!
            'DetailReport5
            Me.DetailReport5.Bands.AddRange(New Band() {Me.Detail6})
            Me.DetailReport5.DataMember = "GhabzDT.GhabzDT_GhabzDuesJariDT"
            'XrLabel44
            Me.XrLabel44.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDueDT.Caption")})
            Me.XrLabel44.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel44.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel44.TextAlignment = TextAlignment.TopRight
            'XrLabel45
            Me.XrLabel45.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDueDT.ChargeCreatedDate")})
            Me.XrLabel45.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel45.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel45.TextAlignment = TextAlignment.TopRight
            'XrLabel46
            Me.XrLabel46.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDueDT.AmountNumber")})
            Me.XrLabel46.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel46.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel46.TextAlignment = TextAlignment.TopRight
            'XrLabel47
            Me.XrLabel47.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDueDT.DueNumber")})
            Me.XrLabel47.LocationF = New PointF(0!, 0!)
            Me.XrLabel47.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel47.TextAlignment = TextAlignment.TopRight
            'Detail7
            Me.Detail7.Controls.AddRange(New XRControl() {Me.XrLabel44, Me.XrLabel45, Me.XrLabel46, Me.XrLabel47})
            Me.Detail7.HeightF = 25!
            'DetailReport6
            Me.DetailReport6.Bands.AddRange(New Band() {Me.Detail7})
            Me.DetailReport6.DataMember = "GhabzDT.GhabzDT_GhabzDueDT"
            'XrLabel48
            Me.XrLabel48.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzOwnerDuesDT.Caption")})
            Me.XrLabel48.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel48.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel48.TextAlignment = TextAlignment.TopRight
            'XrLabel49
            Me.XrLabel49.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzOwnerDuesDT.ChargeCreatedDate")})
            Me.XrLabel49.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel49.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel49.TextAlignment = TextAlignment.TopRight
            'XrLabel50
            Me.XrLabel50.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzOwnerDuesDT.AmountNumber")})
            Me.XrLabel50.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel50.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel50.TextAlignment = TextAlignment.TopRight
            'XrLabel51
            Me.XrLabel51.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzOwnerDuesDT.DueNumber")})
            Me.XrLabel51.LocationF = New PointF(0!, 0!)
            Me.XrLabel51.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel51.TextAlignment = TextAlignment.TopRight
            'Detail8
            Me.Detail8.Controls.AddRange(New XRControl() {Me.XrLabel48, Me.XrLabel49, Me.XrLabel50, Me.XrLabel51})
            Me.Detail8.HeightF = 25!
            'DetailReport7
            Me.DetailReport7.Bands.AddRange(New Band() {Me.Detail8})
            Me.DetailReport7.DataMember = "GhabzDT.GhabzDT_GhabzOwnerDuesDT"
            'XrLabel52
            Me.XrLabel52.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzTenantDuesDT.Caption")})
            Me.XrLabel52.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel52.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel52.TextAlignment = TextAlignment.TopRight
            'XrLabel53
            Me.XrLabel53.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzTenantDuesDT.ChargeCreatedDate")})
            Me.XrLabel53.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel53.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel53.TextAlignment = TextAlignment.TopRight
            'XrLabel54
            Me.XrLabel54.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzTenantDuesDT.AmountNumber")})
            Me.XrLabel54.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel54.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel54.TextAlignment = TextAlignment.TopRight
            'XrLabel55
            Me.XrLabel55.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzTenantDuesDT.DueNumber")})
            Me.XrLabel55.LocationF = New PointF(0!, 0!)
            Me.XrLabel55.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel55.TextAlignment = TextAlignment.TopRight
            'Detail9
            Me.Detail9.Controls.AddRange(New XRControl() {Me.XrLabel52, Me.XrLabel53, Me.XrLabel54, Me.XrLabel55})
            Me.Detail9.HeightF = 25!
            'DetailReport8
            Me.DetailReport8.Bands.AddRange(New Band() {Me.Detail9})
            Me.DetailReport8.DataMember = "GhabzDT.GhabzDT_GhabzTenantDuesDT"
            'XrLabel56
            Me.XrLabel56.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzCalcDT.Caption")})
            Me.XrLabel56.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel56.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel56.TextAlignment = TextAlignment.TopRight
            'XrLabel57
            Me.XrLabel57.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzCalcDT.ChargeCreatedDate")})
            Me.XrLabel57.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel57.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel57.TextAlignment = TextAlignment.TopRight
            'XrLabel58
            Me.XrLabel58.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzCalcDT.AmountNumber")})
            Me.XrLabel58.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel58.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel58.TextAlignment = TextAlignment.TopRight
            'XrLabel59
            Me.XrLabel59.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzCalcDT.DueNumber")})
            Me.XrLabel59.LocationF = New PointF(0!, 0!)
            Me.XrLabel59.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel59.TextAlignment = TextAlignment.TopRight
            'Detail10
            Me.Detail10.Controls.AddRange(New XRControl() {Me.XrLabel56, Me.XrLabel57, Me.XrLabel58, Me.XrLabel59})
            Me.Detail10.HeightF = 25!
            'DetailReport9
            Me.DetailReport9.Bands.AddRange(New Band() {Me.Detail10})
            Me.DetailReport9.DataMember = "GhabzDT.GhabzDT_GhabzCalcDT"
            'XrLabel60
            Me.XrLabel60.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzExpense.DueNumber")})
            Me.XrLabel60.LocationF = New PointF(522.5!, 0!)
            Me.XrLabel60.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel60.TextAlignment = TextAlignment.TopRight
            'XrLabel61
            Me.XrLabel61.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzExpense.PersonFullName")})
            Me.XrLabel61.LocationF = New PointF(418!, 0!)
            Me.XrLabel61.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel61.TextAlignment = TextAlignment.TopRight
            'XrLabel62
            Me.XrLabel62.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzExpense.CostFullName")})
            Me.XrLabel62.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel62.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel62.TextAlignment = TextAlignment.TopRight
            'XrLabel63
            Me.XrLabel63.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzExpense.ExpenseTypeTitle")})
            Me.XrLabel63.LocationF = New PointF(209!, 0!)
            Me.XrLabel63.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel63.TextAlignment = TextAlignment.TopRight
            'XrLabel64
            Me.XrLabel64.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzExpense.PersonUnitArea")})
            Me.XrLabel64.LocationF = New PointF(104.5!, 0!)
            Me.XrLabel64.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel64.TextAlignment = TextAlignment.TopRight
            'XrLabel65
            Me.XrLabel65.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzExpense.Amount")})
            Me.XrLabel65.LocationF = New PointF(0!, 0!)
            Me.XrLabel65.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel65.TextAlignment = TextAlignment.TopRight
            'Detail11
            Me.Detail11.Controls.AddRange(New XRControl() {Me.XrLabel60, Me.XrLabel61, Me.XrLabel62, Me.XrLabel63, Me.XrLabel64, Me.XrLabel65})
            Me.Detail11.HeightF = 25!
            'DetailReport10
            Me.DetailReport10.Bands.AddRange(New Band() {Me.Detail11})
            Me.DetailReport10.DataMember = "GhabzDT.GhabzDT_GhabzExpense"
            'XrLabel66
            Me.XrLabel66.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzUnitAsset.DueNumber")})
            Me.XrLabel66.LocationF = New PointF(522.5!, 0!)
            Me.XrLabel66.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel66.TextAlignment = TextAlignment.TopRight
            'XrLabel67
            Me.XrLabel67.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzUnitAsset.PersonFullName")})
            Me.XrLabel67.LocationF = New PointF(418!, 0!)
            Me.XrLabel67.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel67.TextAlignment = TextAlignment.TopRight
            'XrLabel68
            Me.XrLabel68.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzUnitAsset.AssetTypeTitle")})
            Me.XrLabel68.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel68.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel68.TextAlignment = TextAlignment.TopRight
            'XrLabel69
            Me.XrLabel69.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzUnitAsset.TemplateTitle")})
            Me.XrLabel69.LocationF = New PointF(209!, 0!)
            Me.XrLabel69.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel69.TextAlignment = TextAlignment.TopRight
            'XrLabel70
            Me.XrLabel70.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzUnitAsset.Amount")})
            Me.XrLabel70.LocationF = New PointF(104.5!, 0!)
            Me.XrLabel70.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel70.TextAlignment = TextAlignment.TopRight
            'XrLabel71
            Me.XrLabel71.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzUnitAsset.TotalVRTier")})
            Me.XrLabel71.LocationF = New PointF(0!, 0!)
            Me.XrLabel71.SizeF = New SizeF(104.5!, 25!)
            Me.XrLabel71.TextAlignment = TextAlignment.TopRight
            'Detail12
            Me.Detail12.Controls.AddRange(New XRControl() {Me.XrLabel66, Me.XrLabel67, Me.XrLabel68, Me.XrLabel69, Me.XrLabel70, Me.XrLabel71})
            Me.Detail12.HeightF = 25!
            'DetailReport11
            Me.DetailReport11.Bands.AddRange(New Band() {Me.Detail12})
            Me.DetailReport11.DataMember = "GhabzDT.GhabzDT_GhabzUnitAsset"
            'XrLabel72
            Me.XrLabel72.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_DuesIncomes.DueId")})
            Me.XrLabel72.LocationF = New PointF(418!, 0!)
            Me.XrLabel72.SizeF = New SizeF(209!, 25!)
            Me.XrLabel72.TextAlignment = TextAlignment.TopRight
            'XrLabel73
            Me.XrLabel73.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_DuesIncomes.DueDate")})
            Me.XrLabel73.LocationF = New PointF(209!, 0!)
            Me.XrLabel73.SizeF = New SizeF(209!, 25!)
            Me.XrLabel73.TextAlignment = TextAlignment.TopRight
            'XrLabel74
            Me.XrLabel74.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_DuesIncomes.Amount")})
            Me.XrLabel74.LocationF = New PointF(0!, 0!)
            Me.XrLabel74.SizeF = New SizeF(209!, 25!)
            Me.XrLabel74.TextAlignment = TextAlignment.TopRight
            'Detail13
            Me.Detail13.Controls.AddRange(New XRControl() {Me.XrLabel72, Me.XrLabel73, Me.XrLabel74})
            Me.Detail13.HeightF = 25!
            'DetailReport12
            Me.DetailReport12.Bands.AddRange(New Band() {Me.Detail13})
            Me.DetailReport12.DataMember = "GhabzDT.GhabzDT_DuesIncomes"
            'XrLabel75
            Me.XrLabel75.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDiscount.DiscountDateNumber")})
            Me.XrLabel75.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel75.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel75.TextAlignment = TextAlignment.TopRight
            'XrLabel76
            Me.XrLabel76.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDiscount.ChargeCreatedDate")})
            Me.XrLabel76.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel76.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel76.TextAlignment = TextAlignment.TopRight
            'XrLabel77
            Me.XrLabel77.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDiscount.DueNumber")})
            Me.XrLabel77.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel77.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel77.TextAlignment = TextAlignment.TopRight
            'XrLabel78
            Me.XrLabel78.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzDiscount.GhabzMemoDT")})
            Me.XrLabel78.LocationF = New PointF(0!, 0!)
            Me.XrLabel78.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel78.TextAlignment = TextAlignment.TopRight
            'Detail14
            Me.Detail14.Controls.AddRange(New XRControl() {Me.XrLabel75, Me.XrLabel76, Me.XrLabel77, Me.XrLabel78})
            Me.Detail14.HeightF = 25!
            'DetailReport13
            Me.DetailReport13.Bands.AddRange(New Band() {Me.Detail14})
            Me.DetailReport13.DataMember = "GhabzDT.GhabzDT_GhabzDiscount"
            'XrLabel79
            Me.XrLabel79.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzEkhtarDT.MemoText")})
            Me.XrLabel79.LocationF = New PointF(0!, 0!)
            Me.XrLabel79.SizeF = New SizeF(627!, 25!)
            Me.XrLabel79.TextAlignment = TextAlignment.TopRight
            'Detail15
            Me.Detail15.Controls.AddRange(New XRControl() {Me.XrLabel79})
            Me.Detail15.HeightF = 25!
            'DetailReport14
            Me.DetailReport14.Bands.AddRange(New Band() {Me.Detail15})
            Me.DetailReport14.DataMember = "GhabzDT.GhabzDT_GhabzEkhtarDT"
            'XrLabel80
            Me.XrLabel80.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "GhabzDT.GhabzDT_GhabzMemoDT.MemoText")})
            Me.XrLabel80.LocationF = New PointF(0!, 0!)
            Me.XrLabel80.SizeF = New SizeF(627!, 25!)
            Me.XrLabel80.TextAlignment = TextAlignment.TopRight
            'Detail16
            Me.Detail16.Controls.AddRange(New XRControl() {Me.XrLabel80})
            Me.Detail16.HeightF = 25!
            'DetailReport15
            Me.DetailReport15.Bands.AddRange(New Band() {Me.Detail16})
            Me.DetailReport15.DataMember = "GhabzDT.GhabzDT_GhabzMemoDT"
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'GhabzCharge
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.DetailReport, Me.DetailReport1, Me.DetailReport2, Me.DetailReport3, Me.DetailReport4, Me.DetailReport5, Me.DetailReport6, Me.DetailReport7, Me.DetailReport8, Me.DetailReport9, Me.DetailReport10, Me.DetailReport11, Me.DetailReport12, Me.DetailReport13, Me.DetailReport14, Me.DetailReport15, Me.BottomMargin})
            Me.DataMember = "GhabzDT"
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
