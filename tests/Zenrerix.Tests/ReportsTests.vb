Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Reports

Public Class ReportsTests

    ''' <summary>
    ''' The text of a PDF file, read back with pdftotext.
    ''' </summary>
    Private Shared Function PdfText(ByVal report As XtraReport) As String
        Dim pdf As String = Path.Combine(Path.GetTempPath(), report.GetType().Name & "-" & Guid.NewGuid().ToString() & ".pdf")
        report.ExportToPdf(pdf)
        Using pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text As String = pdftotext.StandardOutput.ReadToEnd()
            pdftotext.WaitForExit()
            File.Delete(pdf)
            Return text
        End Using
    End Function

    <Fact>
    Public Sub ChargeBillsExportEachBillWithItsOwnDues()
        Dim ds As New GhabzChargeDataSet
        For Each bill As String In {"A101", "A102"}
            Dim row As DataRow = ds.Tables("GhabzDT").NewRow
            row("GhabzNO") = bill
            row("GhabzTitle") = "Bill" & bill
            ds.Tables("GhabzDT").Rows.Add(row)
            row = ds.Tables("GhabzDuesJariDT").NewRow
            row("GhabzNO") = bill
            row("Caption") = "Charge" & bill
            row("AmountNumber") = 1500
            ds.Tables("GhabzDuesJariDT").Rows.Add(row)
        Next
        Dim report As New GhabzCharge
        report.DataSource = ds

        Dim text As String = PdfText(report)
        Dim places As Integer() = {"BillA101", "ChargeA101", "BillA102", "ChargeA102"}.Select(Function(s) text.IndexOf(s)).ToArray()
        Assert.True(places(0) >= 0 AndAlso places(0) < places(1) AndAlso places(1) < places(2) AndAlso places(2) < places(3), text)
        Assert.Equal(2, text.Split({"ChargeA101"}, StringSplitOptions.None).Length)
    End Sub

    <Fact>
    Public Sub ExpenseListPreviewsTheExpensesAsRptHazinehBindsThem()
        Dim ds As New ListHazinehDataSet
        ds.Tables("ListHazineh").Rows.Add("Company", "Filters", Nothing, "1402/05/01")
        For Each id As Integer In {2, 1}
            Dim row As DataRow = ds.Tables("DataTable1").NewRow
            row("آی_دی") = id
            row("نام_هزینه") = "Cost" & id
            ds.Tables("DataTable1").Rows.Add(row)
        Next
        Dim report As New ListHazineh
        report.DataSource = ds
        ' rptHazineh reaches these through the report's DetailReport and Detail.
        Dim expenses As DetailReportBand = report.Bands.OfType(Of DetailReportBand).Single()
        expenses.DataSource = Nothing
        expenses.DataMember = "DataTable1"
        Dim sortField As GroupField = report.Bands.OfType(Of DetailBand).Single().SortFields(0)
        sortField.FieldName = "آی_دی"
        sortField.SortOrder = XRColumnSortOrder.Ascending

        Dim previewed As Boolean = False
        Using closer As New Timer With {.Interval = 300}
            AddHandler closer.Tick, Sub()
                                        For Each preview As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                            previewed = True
                                            preview.Close()
                                        Next
                                    End Sub
            closer.Start()
            Dim printTool As New ReportPrintTool(report)
            printTool.Report.CreateDocument(False)
            printTool.ShowPreviewDialog()
        End Using
        Assert.True(previewed)
        Dim text As String = PdfText(report)
        Assert.Contains("Company", text)
        Assert.Contains("Cost1", text)
        Assert.Contains("Cost2", text)
    End Sub

End Class
