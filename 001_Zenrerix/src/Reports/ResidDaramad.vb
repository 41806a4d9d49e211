Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The income receipt of a due, previewed by optDues over one row of ResidDaramadhaDataSet.
    ''' </summary>
    Public Class ResidDaramad
        Inherits XtraReport

        ''' <summary>
        ''' The Detail band holds all seven labels and is 200 high; the top and bottom margins are
        ''' 100 each. The report prints one Detail band for each row of the "ResidDaramad" table.
        ''' </summary>
        Friend WithEvents TopMargin As TopMarginBand
        Friend WithEvents Detail As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        ''' <summary>
        ''' XrLabel1 is the fixed bold title. XrLabel2 to XrLabel7 are bound to CompanyName,
        ''' CompanyAddress, TransactionId, DueQuote, Comment and PrintTime, stacked 25 apart from
        ''' y=40 to y=165. No label binds CompanyLogo.
        ''' </summary>
        Friend WithEvents XrLabel1 As XRLabel
        Friend WithEvents XrLabel2 As XRLabel
        Friend WithEvents XrLabel3 As XRLabel
        Friend WithEvents XrLabel4 As XRLabel
        Friend WithEvents XrLabel5 As XRLabel
        Friend WithEvents XrLabel6 As XRLabel
        Friend WithEvents XrLabel7 As XRLabel

        ''' <summary>
        ''' DataMember is "ResidDaramad", so the data source has to contain a table with that exact
        ''' name.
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
            Me.XrLabel6 = New XRLabel()
            Me.XrLabel7 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.Font = New Font("Tahoma", 14.0!, FontStyle.Bold)
            Me.XrLabel1.LocationF = New PointF(0!, 0!)
            Me.XrLabel1.SizeF = New SizeF(627!, 35!)
            Me.XrLabel1.Text = "رسید درآمد"
            Me.XrLabel1.TextAlignment = TextAlignment.TopCenter
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaramad.CompanyName")})
            Me.XrLabel2.LocationF = New PointF(0!, 40!)
            Me.XrLabel2.SizeF = New SizeF(627!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaramad.CompanyAddress")})
            Me.XrLabel3.LocationF = New PointF(0!, 65!)
            Me.XrLabel3.SizeF = New SizeF(627!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaramad.TransactionId")})
            Me.XrLabel4.LocationF = New PointF(0!, 90!)
            Me.XrLabel4.SizeF = New SizeF(627!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaramad.DueQuote")})
            Me.XrLabel5.LocationF = New PointF(0!, 115!)
            Me.XrLabel5.SizeF = New SizeF(627!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaramad.Comment")})
            Me.XrLabel6.LocationF = New PointF(0!, 140!)
            Me.XrLabel6.SizeF = New SizeF(627!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaramad.PrintTime")})
            Me.XrLabel7.LocationF = New PointF(0!, 165!)
            Me.XrLabel7.SizeF = New SizeF(627!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7})
            Me.Detail.HeightF = 200!
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'ResidDaramad
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.BottomMargin})
            Me.DataMember = "ResidDaramad"
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
