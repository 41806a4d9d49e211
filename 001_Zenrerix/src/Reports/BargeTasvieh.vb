Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The settlement certificate of a person's unit, printed from coreMain over one row of
    ''' BargeTasviehDataSet.
    ''' </summary>
    Public Class BargeTasvieh
        Inherits XtraReport

        Friend WithEvents TopMargin As TopMarginBand
        Friend WithEvents Detail As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        ''' <summary>
        ''' XrLabel1 is the fixed title; XrLabel2 to XrLabel8 each show one column of the
        ''' BargeTasvieh table, stacked 25 units apart from y 40 to 190, so the last ends at 215
        ''' inside the 225-high detail band.
        ''' </summary>
        Friend WithEvents XrLabel1 As XRLabel
        Friend WithEvents XrLabel2 As XRLabel
        Friend WithEvents XrLabel3 As XRLabel
        Friend WithEvents XrLabel4 As XRLabel
        Friend WithEvents XrLabel5 As XRLabel
        Friend WithEvents XrLabel6 As XRLabel
        Friend WithEvents XrLabel7 As XRLabel
        Friend WithEvents XrLabel8 As XRLabel

        ''' <summary>
        ''' Builds the layout only; the labels show data once a data source holding a BargeTasvieh
        ''' table is set.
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
            Me.XrLabel8 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.Font = New Font("Tahoma", 14.0!, FontStyle.Bold)
            Me.XrLabel1.LocationF = New PointF(0!, 0!)
            Me.XrLabel1.SizeF = New SizeF(627!, 35!)
            Me.XrLabel1.Text = "برگه تسویه حساب"
            Me.XrLabel1.TextAlignment = TextAlignment.TopCenter
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "BargeTasvieh.Tarikh")})
            Me.XrLabel2.LocationF = New PointF(0!, 40!)
            Me.XrLabel2.SizeF = New SizeF(627!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "BargeTasvieh.TarikhSaat")})
            Me.XrLabel3.LocationF = New PointF(0!, 65!)
            Me.XrLabel3.SizeF = New SizeF(627!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "BargeTasvieh.Vahedname")})
            Me.XrLabel4.LocationF = New PointF(0!, 90!)
            Me.XrLabel4.SizeF = New SizeF(627!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "BargeTasvieh.FullName")})
            Me.XrLabel5.LocationF = New PointF(0!, 115!)
            Me.XrLabel5.SizeF = New SizeF(627!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "BargeTasvieh.Sath")})
            Me.XrLabel6.LocationF = New PointF(0!, 140!)
            Me.XrLabel6.SizeF = New SizeF(627!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "BargeTasvieh.Vahed")})
            Me.XrLabel7.LocationF = New PointF(0!, 165!)
            Me.XrLabel7.SizeF = New SizeF(627!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "BargeTasvieh.Tabaghe")})
            Me.XrLabel8.LocationF = New PointF(0!, 190!)
            Me.XrLabel8.SizeF = New SizeF(627!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8})
            Me.Detail.HeightF = 225!
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'BargeTasvieh
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.BottomMargin})
            Me.DataMember = "BargeTasvieh"
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
