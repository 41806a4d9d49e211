Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The expense voucher, previewed by optHazineha and optExtraTransactions over one row of
    ''' ResidHazinehhaDataSet.
    ''' </summary>
    Public Class ResidHazineh
        Inherits XtraReport

        ''' <summary>
        ''' The 16 labels form two columns of 313.5, half of 627 each, with the first field of each
        ''' pair at x=313.5. Rows are 25 apart from y=0 to y=175, ending at 200 inside the 210
        ''' Detail band.
        ''' </summary>
        Friend WithEvents TopMargin As TopMarginBand
        Friend WithEvents Detail As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        ''' <summary>
        ''' There is no title label, and no label binds the Logo column. Each binding names its
        ''' column exactly as ResidHazinehhaDataSet declares it, including the lower-case names such
        ''' as totalAmount and costtext.
        ''' </summary>
        Friend WithEvents XrLabel1 As XRLabel
        Friend WithEvents XrLabel2 As XRLabel
        Friend WithEvents XrLabel3 As XRLabel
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
            Me.XrLabel8 = New XRLabel()
            Me.XrLabel9 = New XRLabel()
            Me.XrLabel10 = New XRLabel()
            Me.XrLabel11 = New XRLabel()
            Me.XrLabel12 = New XRLabel()
            Me.XrLabel13 = New XRLabel()
            Me.XrLabel14 = New XRLabel()
            Me.XrLabel15 = New XRLabel()
            Me.XrLabel16 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.expenseID")})
            Me.XrLabel1.LocationF = New PointF(313.5!, 0!)
            Me.XrLabel1.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel1.TextAlignment = TextAlignment.TopRight
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.PaydTo")})
            Me.XrLabel2.LocationF = New PointF(0!, 0!)
            Me.XrLabel2.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.LogoTitle")})
            Me.XrLabel3.LocationF = New PointF(313.5!, 25!)
            Me.XrLabel3.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.PageTitle")})
            Me.XrLabel4.LocationF = New PointF(0!, 25!)
            Me.XrLabel4.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.CreateDate")})
            Me.XrLabel5.LocationF = New PointF(313.5!, 50!)
            Me.XrLabel5.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.ExpenseKind")})
            Me.XrLabel6.LocationF = New PointF(0!, 50!)
            Me.XrLabel6.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.CostTotalAmount")})
            Me.XrLabel7.LocationF = New PointF(313.5!, 75!)
            Me.XrLabel7.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.totalAmount")})
            Me.XrLabel8.LocationF = New PointF(0!, 75!)
            Me.XrLabel8.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'XrLabel9
            Me.XrLabel9.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.CostsSumAmount")})
            Me.XrLabel9.LocationF = New PointF(313.5!, 100!)
            Me.XrLabel9.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel9.TextAlignment = TextAlignment.TopRight
            'XrLabel10
            Me.XrLabel10.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.Counts")})
            Me.XrLabel10.LocationF = New PointF(0!, 100!)
            Me.XrLabel10.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel10.TextAlignment = TextAlignment.TopRight
            'XrLabel11
            Me.XrLabel11.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.CostDescription")})
            Me.XrLabel11.LocationF = New PointF(313.5!, 125!)
            Me.XrLabel11.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel11.TextAlignment = TextAlignment.TopRight
            'XrLabel12
            Me.XrLabel12.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.transsalaryamount")})
            Me.XrLabel12.LocationF = New PointF(0!, 125!)
            Me.XrLabel12.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel12.TextAlignment = TextAlignment.TopRight
            'XrLabel13
            Me.XrLabel13.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.totaldiscountamount")})
            Me.XrLabel13.LocationF = New PointF(313.5!, 150!)
            Me.XrLabel13.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel13.TextAlignment = TextAlignment.TopRight
            'XrLabel14
            Me.XrLabel14.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.CostPayCreateDate")})
            Me.XrLabel14.LocationF = New PointF(0!, 150!)
            Me.XrLabel14.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel14.TextAlignment = TextAlignment.TopRight
            'XrLabel15
            Me.XrLabel15.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.PayMethod")})
            Me.XrLabel15.LocationF = New PointF(313.5!, 175!)
            Me.XrLabel15.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel15.TextAlignment = TextAlignment.TopRight
            'XrLabel16
            Me.XrLabel16.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidHazineh.costtext")})
            Me.XrLabel16.LocationF = New PointF(0!, 175!)
            Me.XrLabel16.SizeF = New SizeF(313.5!, 25!)
            Me.XrLabel16.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16})
            Me.Detail.HeightF = 210!
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'ResidHazineh
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.BottomMargin})
            Me.DataMember = "ResidHazineh"
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
