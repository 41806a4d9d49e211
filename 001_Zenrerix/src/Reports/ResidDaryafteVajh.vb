Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The payment receipt, previewed by PrintReports.ResidDaryaftVajh over ResidDaryaftVajhDataSet:
    ''' one receipt for each payment row.
    ''' </summary>
    Public Class ResidDaryafteVajh
        Inherits XtraReport

        ''' <summary>
        ''' The Detail band is 225 high and lays the 21 bound labels out in a grid of three columns,
        ''' each 209 wide across 627. Each row's first field sits at x=418, on the right, and the
        ''' third at x=0. For example, the row at y=40 reads Amount, TimeDuration, PersonName.
        ''' </summary>
        Friend WithEvents TopMargin As TopMarginBand
        Friend WithEvents Detail As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        ''' <summary>
        ''' XrLabel1 is the centred title at y=0. The grid rows follow every 25 units from y=40 to
        ''' y=190, so the last row ends at 215, inside the band height of 225.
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
        Friend WithEvents XrLabel17 As XRLabel
        Friend WithEvents XrLabel18 As XRLabel
        Friend WithEvents XrLabel19 As XRLabel
        Friend WithEvents XrLabel20 As XRLabel
        Friend WithEvents XrLabel21 As XRLabel
        Friend WithEvents XrLabel22 As XRLabel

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
            Me.XrLabel17 = New XRLabel()
            Me.XrLabel18 = New XRLabel()
            Me.XrLabel19 = New XRLabel()
            Me.XrLabel20 = New XRLabel()
            Me.XrLabel21 = New XRLabel()
            Me.XrLabel22 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.Font = New Font("Tahoma", 14.0!, FontStyle.Bold)
            Me.XrLabel1.LocationF = New PointF(0!, 0!)
            Me.XrLabel1.SizeF = New SizeF(627!, 35!)
            Me.XrLabel1.Text = "رسید دریافت وجه"
            Me.XrLabel1.TextAlignment = TextAlignment.TopCenter
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.Amount")})
            Me.XrLabel2.LocationF = New PointF(418!, 40!)
            Me.XrLabel2.SizeF = New SizeF(209!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.TimeDuration")})
            Me.XrLabel3.LocationF = New PointF(209!, 40!)
            Me.XrLabel3.SizeF = New SizeF(209!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.PersonName")})
            Me.XrLabel4.LocationF = New PointF(0!, 40!)
            Me.XrLabel4.SizeF = New SizeF(209!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.Date")})
            Me.XrLabel5.LocationF = New PointF(418!, 65!)
            Me.XrLabel5.SizeF = New SizeF(209!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.VajhCount")})
            Me.XrLabel6.LocationF = New PointF(209!, 65!)
            Me.XrLabel6.SizeF = New SizeF(209!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.PersianNumber")})
            Me.XrLabel7.LocationF = New PointF(0!, 65!)
            Me.XrLabel7.SizeF = New SizeF(209!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.Description")})
            Me.XrLabel8.LocationF = New PointF(418!, 90!)
            Me.XrLabel8.SizeF = New SizeF(209!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'XrLabel9
            Me.XrLabel9.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.Name")})
            Me.XrLabel9.LocationF = New PointF(209!, 90!)
            Me.XrLabel9.SizeF = New SizeF(209!, 25!)
            Me.XrLabel9.TextAlignment = TextAlignment.TopRight
            'XrLabel10
            Me.XrLabel10.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.PayType")})
            Me.XrLabel10.LocationF = New PointF(0!, 90!)
            Me.XrLabel10.SizeF = New SizeF(209!, 25!)
            Me.XrLabel10.TextAlignment = TextAlignment.TopRight
            'XrLabel11
            Me.XrLabel11.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.VajhTypeDetail")})
            Me.XrLabel11.LocationF = New PointF(418!, 115!)
            Me.XrLabel11.SizeF = New SizeF(209!, 25!)
            Me.XrLabel11.TextAlignment = TextAlignment.TopRight
            'XrLabel12
            Me.XrLabel12.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.ClubCode")})
            Me.XrLabel12.LocationF = New PointF(209!, 115!)
            Me.XrLabel12.SizeF = New SizeF(209!, 25!)
            Me.XrLabel12.TextAlignment = TextAlignment.TopRight
            'XrLabel13
            Me.XrLabel13.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.BankCardNumber")})
            Me.XrLabel13.LocationF = New PointF(0!, 115!)
            Me.XrLabel13.SizeF = New SizeF(209!, 25!)
            Me.XrLabel13.TextAlignment = TextAlignment.TopRight
            'XrLabel14
            Me.XrLabel14.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.PayDate")})
            Me.XrLabel14.LocationF = New PointF(418!, 140!)
            Me.XrLabel14.SizeF = New SizeF(209!, 25!)
            Me.XrLabel14.TextAlignment = TextAlignment.TopRight
            'XrLabel15
            Me.XrLabel15.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.Sheba")})
            Me.XrLabel15.LocationF = New PointF(209!, 140!)
            Me.XrLabel15.SizeF = New SizeF(209!, 25!)
            Me.XrLabel15.TextAlignment = TextAlignment.TopRight
            'XrLabel16
            Me.XrLabel16.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.Bank")})
            Me.XrLabel16.LocationF = New PointF(0!, 140!)
            Me.XrLabel16.SizeF = New SizeF(209!, 25!)
            Me.XrLabel16.TextAlignment = TextAlignment.TopRight
            'XrLabel17
            Me.XrLabel17.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.ChairmanSignature")})
            Me.XrLabel17.LocationF = New PointF(418!, 165!)
            Me.XrLabel17.SizeF = New SizeF(209!, 25!)
            Me.XrLabel17.TextAlignment = TextAlignment.TopRight
            'XrLabel18
            Me.XrLabel18.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.AccountantSignature")})
            Me.XrLabel18.LocationF = New PointF(209!, 165!)
            Me.XrLabel18.SizeF = New SizeF(209!, 25!)
            Me.XrLabel18.TextAlignment = TextAlignment.TopRight
            'XrLabel19
            Me.XrLabel19.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.StudentId")})
            Me.XrLabel19.LocationF = New PointF(0!, 165!)
            Me.XrLabel19.SizeF = New SizeF(209!, 25!)
            Me.XrLabel19.TextAlignment = TextAlignment.TopRight
            'XrLabel20
            Me.XrLabel20.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.RemainingDebitTitle")})
            Me.XrLabel20.LocationF = New PointF(418!, 190!)
            Me.XrLabel20.SizeF = New SizeF(209!, 25!)
            Me.XrLabel20.TextAlignment = TextAlignment.TopRight
            'XrLabel21
            Me.XrLabel21.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.Reciever")})
            Me.XrLabel21.LocationF = New PointF(209!, 190!)
            Me.XrLabel21.SizeF = New SizeF(209!, 25!)
            Me.XrLabel21.TextAlignment = TextAlignment.TopRight
            'XrLabel22
            Me.XrLabel22.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "ResidDaryaftVajh.PrintDate")})
            Me.XrLabel22.LocationF = New PointF(0!, 190!)
            Me.XrLabel22.SizeF = New SizeF(209!, 25!)
            Me.XrLabel22.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10, Me.XrLabel11, Me.XrLabel12, Me.XrLabel13, Me.XrLabel14, Me.XrLabel15, Me.XrLabel16, Me.XrLabel17, Me.XrLabel18, Me.XrLabel19, Me.XrLabel20, Me.XrLabel21, Me.XrLabel22})
            Me.Detail.HeightF = 225!
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'ResidDaryafteVajh
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.BottomMargin})
            Me.DataMember = "ResidDaryaftVajh"
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
