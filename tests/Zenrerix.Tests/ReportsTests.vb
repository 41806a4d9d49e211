Imports System.IO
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

End Class
