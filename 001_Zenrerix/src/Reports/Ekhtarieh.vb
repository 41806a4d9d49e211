Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Namespace Reports

    ''' <summary>
    ''' The warning letter to a debtor person or to a unit's owner, printed from coreMain over one row
    ''' of EkhtariehDataSet.
    ''' </summary>
    Public Class Ekhtarieh
        Inherits XtraReport

        Friend WithEvents TopMargin As TopMarginBand
        Friend WithEvents Detail As DetailBand
        Friend WithEvents BottomMargin As BottomMarginBand
        ''' <summary>
        ''' XrLabel1 is a fixed title. XrLabel2 to XrLabel9 each bind Text to one Ekhtarieh column,
        ''' using the same call and argument that EkhtariehDataSet uses for that column, and are
        ''' stacked every 25 from 40 to 215 within Detail's height of 250.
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

        ''' <summary>
        ''' The constructor only builds the layout and sets DataMember to Ekhtarieh; no DataSource
        ''' is assigned here.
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
            Me.XrLabel9 = New XRLabel()
            'XrLabel1
            Me.XrLabel1.Font = New Font("Tahoma", 14.0!, FontStyle.Bold)
            Me.XrLabel1.LocationF = New PointF(0!, 0!)
            Me.XrLabel1.SizeF = New SizeF(627!, 35!)
            Me.XrLabel1.Text = "اخطاریه"
            Me.XrLabel1.TextAlignment = TextAlignment.TopCenter
            'XrLabel2
            Me.XrLabel2.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Ekhtarieh" & "." & A.i.hh(27597))})
            Me.XrLabel2.LocationF = New PointF(0!, 40!)
            Me.XrLabel2.SizeF = New SizeF(627!, 25!)
            Me.XrLabel2.TextAlignment = TextAlignment.TopRight
            'XrLabel3
            Me.XrLabel3.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Ekhtarieh" & "." & A.i.hh(47252))})
            Me.XrLabel3.LocationF = New PointF(0!, 65!)
            Me.XrLabel3.SizeF = New SizeF(627!, 25!)
            Me.XrLabel3.TextAlignment = TextAlignment.TopRight
            'XrLabel4
            Me.XrLabel4.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Ekhtarieh" & "." & A.i.hh(16665))})
            Me.XrLabel4.LocationF = New PointF(0!, 90!)
            Me.XrLabel4.SizeF = New SizeF(627!, 25!)
            Me.XrLabel4.TextAlignment = TextAlignment.TopRight
            'XrLabel5
            Me.XrLabel5.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Ekhtarieh" & "." & A.i.hh(17020))})
            Me.XrLabel5.LocationF = New PointF(0!, 115!)
            Me.XrLabel5.SizeF = New SizeF(627!, 25!)
            Me.XrLabel5.TextAlignment = TextAlignment.TopRight
            'XrLabel6
            Me.XrLabel6.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Ekhtarieh" & "." & A.i.hh(36481))})
            Me.XrLabel6.LocationF = New PointF(0!, 140!)
            Me.XrLabel6.SizeF = New SizeF(627!, 25!)
            Me.XrLabel6.TextAlignment = TextAlignment.TopRight
            'XrLabel7
            Me.XrLabel7.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Ekhtarieh" & "." & A.i.hh(5166))})
            Me.XrLabel7.LocationF = New PointF(0!, 165!)
            Me.XrLabel7.SizeF = New SizeF(627!, 25!)
            Me.XrLabel7.TextAlignment = TextAlignment.TopRight
            'XrLabel8
            Me.XrLabel8.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Ekhtarieh" & "." & A.i.hh(5187))})
            Me.XrLabel8.LocationF = New PointF(0!, 190!)
            Me.XrLabel8.SizeF = New SizeF(627!, 25!)
            Me.XrLabel8.TextAlignment = TextAlignment.TopRight
            'XrLabel9
            Me.XrLabel9.DataBindings.AddRange(New XRBinding() {New XRBinding("Text", Nothing, "Ekhtarieh" & "." & A.i.hh(121923))})
            Me.XrLabel9.LocationF = New PointF(0!, 215!)
            Me.XrLabel9.SizeF = New SizeF(627!, 25!)
            Me.XrLabel9.TextAlignment = TextAlignment.TopRight
            'Detail
            Me.Detail.Controls.AddRange(New XRControl() {Me.XrLabel1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9})
            Me.Detail.HeightF = 250!
            'TopMargin
            Me.TopMargin.HeightF = 100!
            'BottomMargin
            Me.BottomMargin.HeightF = 100!
            'Ekhtarieh
            Me.Bands.AddRange(New Band() {Me.TopMargin, Me.Detail, Me.BottomMargin})
            Me.DataMember = "Ekhtarieh"
            Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        End Sub

    End Class

End Namespace
