Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The financial balance, previewed by rptTarazMali over GozareshTarazMaliDataSet: the header, the
    ''' balance rows and each summary section the form adds.
    ''' </summary>
    Public Class GozareshTarazMali
        Inherits XtraReport

        Friend WithEvents TopMargin As TopMarginBand
        ''' <summary>
        ''' Holds six header labels whose paths start with A.i.hh(79926), the same value given as
        ''' the report's DataMember; its 160 height fits six 25-high rows plus a gap.
        ''' </summary>
        Friend WithEvents Detail As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        Friend WithEvents XrLabel1 As XRLabel
        Friend WithEvents XrLabel2 As XRLabel
        Friend WithEvents XrLabel3 As XRLabel
        Friend WithEvents XrLabel4 As XRLabel
        Friend WithEvents XrLabel5 As XRLabel
        Friend WithEvents XrLabel6 As XRLabel
        Friend WithEvents Detail1 As DetailBand
        ''' <summary>
        ''' First of six detail sections, which print in the order they are added to Bands; in each
        ''' one the DataMember must equal the table part of its labels' binding paths, or the labels
        ''' show nothing.
        ''' </summary>
        Friend WithEvents DetailReport As DetailReportBand
        Friend WithEvents XrLabel7 As XRLabel
        Friend WithEvents XrLabel8 As XRLabel
        Friend WithEvents XrLabel9 As XRLabel
        Friend WithEvents XrLabel10 As XRLabel
        Friend WithEvents XrLabel11 As XRLabel
        Friend WithEvents Detail2 As DetailBand
        ''' <summary>
        ''' Four columns of 156.75 fill the 627 portrait width, as do the five 125.4 columns of
        ''' DetailReport and DetailReport3.
        ''' </summary>
        Friend WithEvents DetailReport1 As DetailReportBand
        Friend WithEvents XrLabel12 As XRLabel
        Friend WithEvents XrLabel13 As XRLabel
        Friend WithEvents XrLabel14 As XRLabel
        Friend WithEvents XrLabel15 As XRLabel
        Friend WithEvents Detail3 As DetailBand
        ''' <summary>
        ''' Seven columns of 89.57 make about 627; this section, DetailReport1 and DetailReport5
        ''' each bind a column named A.i.hh(220194), but on their own tables.
        ''' </summary>
        Friend WithEvents DetailReport2 As DetailReportBand
        Friend WithEvents XrLabel16 As XRLabel
        Friend WithEvents XrLabel17 As XRLabel
        Friend WithEvents XrLabel18 As XRLabel
        Friend WithEvents XrLabel19 As XRLabel
        Friend WithEvents XrLabel20 As XRLabel
        Friend WithEvents XrLabel21 As XRLabel
        Friend WithEvents XrLabel22 As XRLabel
        Friend WithEvents Detail4 As DetailBand
        Friend WithEvents DetailReport3 As DetailReportBand
        Friend WithEvents XrLabel23 As XRLabel
        Friend WithEvents XrLabel24 As XRLabel
        Friend WithEvents XrLabel25 As XRLabel
        Friend WithEvents XrLabel26 As XRLabel
        Friend WithEvents XrLabel27 As XRLabel
        Friend WithEvents Detail5 As DetailBand
        Friend WithEvents DetailReport4 As DetailReportBand
        Friend WithEvents XrLabel28 As XRLabel
        Friend WithEvents XrLabel29 As XRLabel
        Friend WithEvents XrLabel30 As XRLabel
        Friend WithEvents XrLabel31 As XRLabel
        Friend WithEvents Detail6 As DetailBand
        ''' <summary>
        ''' Last section before the bottom margin, with the same four-column 156.75 layout as
        ''' DetailReport1 and DetailReport4.
        ''' </summary>
        Friend WithEvents DetailReport5 As DetailReportBand
        Friend WithEvents XrLabel32 As XRLabel
        Friend WithEvents XrLabel33 As XRLabel
        Friend WithEvents XrLabel34 As XRLabel
        Friend WithEvents XrLabel35 As XRLabel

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
            Me.XrLabel6 = New XRLabel()
            Me.Detail1 = New DetailBand()
            Me.DetailReport = New DetailReportBand()
            Me.XrLabel7 = New XRLabel()
            Me.XrLabel8 = New XRLabel()
            Me.XrLabel9 = New XRLabel()
            Me.XrLabel10 = New XRLabel()
            Me.XrLabel11 = New XRLabel()
            Me.Detail2 = New DetailBand()
            Me.DetailReport1 = New DetailReportBand()
            Me.XrLabel12 = New XRLabel()
            Me.XrLabel13 = New XRLabel()
            Me.XrLabel14 = New XRLabel()
            Me.XrLabel15 = New XRLabel()
            Me.Detail3 = New DetailBand()
            Me.DetailReport2 = New DetailReportBand()
            Me.XrLabel16 = New XRLabel()
            Me.XrLabel17 = New XRLabel()
            Me.XrLabel18 = New XRLabel()
            Me.XrLabel19 = New XRLabel()
            Me.XrLabel20 = New XRLabel()
            Me.XrLabel21 = New XRLabel()
            Me.XrLabel22 = New XRLabel()
            Me.Detail4 = New DetailBand()
            Me.DetailReport3 = New DetailReportBand()
            Me.XrLabel23 = New XRLabel()
            Me.XrLabel24 = New XRLabel()
            Me.XrLabel25 = New XRLabel()
            Me.XrLabel26 = New XRLabel()
            Me.XrLabel27 = New XRLabel()
            Me.Detail5 = New DetailBand()
            Me.DetailReport4 = New DetailReportBand()
            Me.XrLabel28 = New XRLabel()
            Me.XrLabel29 = New XRLabel()
            Me.XrLabel30 = New XRLabel()
            Me.XrLabel31 = New XRLabel()
            Me.Detail6 = New DetailBand()
            Me.DetailReport5 = New DetailReportBand()
            Me.XrLabel32 = New XRLabel()
            Me.XrLabel33 = New XRLabel()
            Me.XrLabel34 = New XRLabel()
            Me.XrLabel35 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(79926) & "." & A.i.hh(16665))})
            Me.XrLabel1.LocationF = New PointF(0!, 0!)
            Me.XrLabel1.SizeF = New SizeF(627!, 25!)
            Me.XrLabel1.TextAlignment = TextAlignment.TopRight
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(79926) & "." & A.i.hh(80201))})
            Me.XrLabel2.LocationF = New PointF(0!, 25!)
            Me.XrLabel2.SizeF = New SizeF(627!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(79926) & "." & A.i.hh(135088))})
            Me.XrLabel3.LocationF = New PointF(0!, 50!)
            Me.XrLabel3.SizeF = New SizeF(627!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(79926) & "." & A.i.hh(450))})
            Me.XrLabel4.LocationF = New PointF(0!, 75!)
            Me.XrLabel4.SizeF = New SizeF(627!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(79926) & "." & A.i.hh(16427))})
            Me.XrLabel5.LocationF = New PointF(0!, 100!)
            Me.XrLabel5.SizeF = New SizeF(627!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(79926) & "." & A.i.hh(47252))})
            Me.XrLabel6.LocationF = New PointF(0!, 125!)
            Me.XrLabel6.SizeF = New SizeF(627!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6})
            Me.Detail.HeightF = 160!
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220100) & "." & A.i.hh(220109))})
            Me.XrLabel7.LocationF = New PointF(501.6!, 0!)
            Me.XrLabel7.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220100) & "." & A.i.hh(220136))})
            Me.XrLabel8.LocationF = New PointF(376.2!, 0!)
            Me.XrLabel8.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'XrLabel9
            Me.XrLabel9.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220100) & "." & A.i.hh(220167))})
            Me.XrLabel9.LocationF = New PointF(250.8!, 0!)
            Me.XrLabel9.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel9.TextAlignment = TextAlignment.TopRight
            'XrLabel10
            Me.XrLabel10.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220100) & "." & A.i.hh(52996))})
            Me.XrLabel10.LocationF = New PointF(125.4!, 0!)
            Me.XrLabel10.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel10.TextAlignment = TextAlignment.TopRight
            'XrLabel11
            Me.XrLabel11.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220100) & "." & A.i.hh(99718))})
            Me.XrLabel11.LocationF = New PointF(0!, 0!)
            Me.XrLabel11.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel11.TextAlignment = TextAlignment.TopRight
            'Detail1
            Me.Detail1.Controls.AddRange(New XRControl() {Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11})
            Me.Detail1.HeightF = 25!
            'DetailReport
            Me.DetailReport.Bands.AddRange(New Band() {Me.Detail1})
            Me.DetailReport.DataMember = A.i.hh(220100)
            'XrLabel12
            Me.XrLabel12.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(218269) & "." & A.i.hh(220194))})
            Me.XrLabel12.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel12.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel12.TextAlignment = TextAlignment.TopRight
            'XrLabel13
            Me.XrLabel13.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(218269) & "." & A.i.hh(218316))})
            Me.XrLabel13.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel13.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel13.TextAlignment = TextAlignment.TopRight
            'XrLabel14
            Me.XrLabel14.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(218269) & "." & A.i.hh(218444))})
            Me.XrLabel14.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel14.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel14.TextAlignment = TextAlignment.TopRight
            'XrLabel15
            Me.XrLabel15.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(218269) & "." & A.i.hh(218384))})
            Me.XrLabel15.LocationF = New PointF(0!, 0!)
            Me.XrLabel15.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel15.TextAlignment = TextAlignment.TopRight
            'Detail2
            Me.Detail2.Controls.AddRange(New XRControl() {Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15})
            Me.Detail2.HeightF = 25!
            'DetailReport1
            Me.DetailReport1.Bands.AddRange(New Band() {Me.Detail2})
            Me.DetailReport1.DataMember = A.i.hh(218269)
            'XrLabel16
            Me.XrLabel16.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217644) & "." & A.i.hh(220194))})
            Me.XrLabel16.LocationF = New PointF(537.43!, 0!)
            Me.XrLabel16.SizeF = New SizeF(89.57!, 25!)
            Me.XrLabel16.TextAlignment = TextAlignment.TopRight
            'XrLabel17
            Me.XrLabel17.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217644) & "." & A.i.hh(220213))})
            Me.XrLabel17.LocationF = New PointF(447.86!, 0!)
            Me.XrLabel17.SizeF = New SizeF(89.57!, 25!)
            Me.XrLabel17.TextAlignment = TextAlignment.TopRight
            'XrLabel18
            Me.XrLabel18.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217644) & "." & A.i.hh(220246))})
            Me.XrLabel18.LocationF = New PointF(358.29!, 0!)
            Me.XrLabel18.SizeF = New SizeF(89.57!, 25!)
            Me.XrLabel18.TextAlignment = TextAlignment.TopRight
            'XrLabel19
            Me.XrLabel19.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217644) & "." & A.i.hh(217695))})
            Me.XrLabel19.LocationF = New PointF(268.71!, 0!)
            Me.XrLabel19.SizeF = New SizeF(89.57!, 25!)
            Me.XrLabel19.TextAlignment = TextAlignment.TopRight
            'XrLabel20
            Me.XrLabel20.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217644) & "." & A.i.hh(220279))})
            Me.XrLabel20.LocationF = New PointF(179.14!, 0!)
            Me.XrLabel20.SizeF = New SizeF(89.57!, 25!)
            Me.XrLabel20.TextAlignment = TextAlignment.TopRight
            'XrLabel21
            Me.XrLabel21.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217644) & "." & A.i.hh(217856))})
            Me.XrLabel21.LocationF = New PointF(89.57!, 0!)
            Me.XrLabel21.SizeF = New SizeF(89.57!, 25!)
            Me.XrLabel21.TextAlignment = TextAlignment.TopRight
            'XrLabel22
            Me.XrLabel22.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217644) & "." & A.i.hh(217954))})
            Me.XrLabel22.LocationF = New PointF(0!, 0!)
            Me.XrLabel22.SizeF = New SizeF(89.57!, 25!)
            Me.XrLabel22.TextAlignment = TextAlignment.TopRight
            'Detail3
            Me.Detail3.Controls.AddRange(New XRControl() {Me.XrLabel16, Me.XrLabel17, Me.XrLabel18, Me.XrLabel19, Me.XrLabel20, Me.XrLabel21, Me.XrLabel22})
            Me.Detail3.HeightF = 25!
            'DetailReport2
            Me.DetailReport2.Bands.AddRange(New Band() {Me.Detail3})
            Me.DetailReport2.DataMember = A.i.hh(217644)
            'XrLabel23
            Me.XrLabel23.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220342) & "." & A.i.hh(493))})
            Me.XrLabel23.LocationF = New PointF(501.6!, 0!)
            Me.XrLabel23.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel23.TextAlignment = TextAlignment.TopRight
            'XrLabel24
            Me.XrLabel24.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220342) & "." & A.i.hh(127881))})
            Me.XrLabel24.LocationF = New PointF(376.2!, 0!)
            Me.XrLabel24.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel24.TextAlignment = TextAlignment.TopRight
            'XrLabel25
            Me.XrLabel25.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220342) & "." & A.i.hh(100915))})
            Me.XrLabel25.LocationF = New PointF(250.8!, 0!)
            Me.XrLabel25.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel25.TextAlignment = TextAlignment.TopRight
            'XrLabel26
            Me.XrLabel26.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220342) & "." & A.i.hh(100926))})
            Me.XrLabel26.LocationF = New PointF(125.4!, 0!)
            Me.XrLabel26.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel26.TextAlignment = TextAlignment.TopRight
            'XrLabel27
            Me.XrLabel27.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(220342) & "." & A.i.hh(128864))})
            Me.XrLabel27.LocationF = New PointF(0!, 0!)
            Me.XrLabel27.SizeF = New SizeF(125.4!, 25!)
            Me.XrLabel27.TextAlignment = TextAlignment.TopRight
            'Detail4
            Me.Detail4.Controls.AddRange(New XRControl() {Me.XrLabel23, Me.XrLabel24, Me.XrLabel25, Me.XrLabel26, Me.XrLabel27})
            Me.Detail4.HeightF = 25!
            'DetailReport3
            Me.DetailReport3.Bands.AddRange(New Band() {Me.Detail4})
            Me.DetailReport3.DataMember = A.i.hh(220342)
            'XrLabel28
            Me.XrLabel28.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(38221) & "." & A.i.hh(220355))})
            Me.XrLabel28.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel28.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel28.TextAlignment = TextAlignment.TopRight
            'XrLabel29
            Me.XrLabel29.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(38221) & "." & A.i.hh(89677))})
            Me.XrLabel29.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel29.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel29.TextAlignment = TextAlignment.TopRight
            'XrLabel30
            Me.XrLabel30.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(38221) & "." & A.i.hh(220392))})
            Me.XrLabel30.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel30.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel30.TextAlignment = TextAlignment.TopRight
            'XrLabel31
            Me.XrLabel31.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(38221) & "." & A.i.hh(89417))})
            Me.XrLabel31.LocationF = New PointF(0!, 0!)
            Me.XrLabel31.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel31.TextAlignment = TextAlignment.TopRight
            'Detail5
            Me.Detail5.Controls.AddRange(New XRControl() {Me.XrLabel28, Me.XrLabel29, Me.XrLabel30, Me.XrLabel31})
            Me.Detail5.HeightF = 25!
            'DetailReport4
            Me.DetailReport4.Bands.AddRange(New Band() {Me.Detail5})
            Me.DetailReport4.DataMember = A.i.hh(38221)
            'XrLabel32
            Me.XrLabel32.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217445) & "." & A.i.hh(220194))})
            Me.XrLabel32.LocationF = New PointF(470.25!, 0!)
            Me.XrLabel32.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel32.TextAlignment = TextAlignment.TopRight
            'XrLabel33
            Me.XrLabel33.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217445) & "." & A.i.hh(220425))})
            Me.XrLabel33.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel33.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel33.TextAlignment = TextAlignment.TopRight
            'XrLabel34
            Me.XrLabel34.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217445) & "." & A.i.hh(220498))})
            Me.XrLabel34.LocationF = New PointF(156.75!, 0!)
            Me.XrLabel34.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel34.TextAlignment = TextAlignment.TopRight
            'XrLabel35
            Me.XrLabel35.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, A.i.hh(217445) & "." & A.i.hh(217578))})
            Me.XrLabel35.LocationF = New PointF(0!, 0!)
            Me.XrLabel35.SizeF = New SizeF(156.75!, 25!)
            Me.XrLabel35.TextAlignment = TextAlignment.TopRight
            'Detail6
            Me.Detail6.Controls.AddRange(New XRControl() {Me.XrLabel32, Me.XrLabel33, Me.XrLabel34, Me.XrLabel35})
            Me.Detail6.HeightF = 25!
            'DetailReport5
            Me.DetailReport5.Bands.AddRange(New Band() {Me.Detail6})
            Me.DetailReport5.DataMember = A.i.hh(217445)
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'GozareshTarazMali
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.DetailReport, Me.DetailReport1, Me.DetailReport2, Me.DetailReport3, Me.DetailReport4, Me.DetailReport5, Me.BottomMargin})
            Me.DataMember = A.i.hh(79926)
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
