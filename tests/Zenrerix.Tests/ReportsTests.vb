Imports System.IO
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Reports

Public Class ReportsTests

    ''' <summary>
    ''' The text of a PDF file, read back with pdftotext.
    ''' </summary>
    Private Shared Function PdfText(ByVal report As XtraReport) As String
        ' A name in the temp folder made from the report type and a new GUID keeps concurrent
        ' exports from overwriting one another's file.
        Dim pdf As String = Path.Combine(Path.GetTempPath(), report.GetType().Name & "-" & Guid.NewGuid().ToString() & ".pdf")
        report.ExportToPdf(pdf)
        ' Given - as its output file, pdftotext writes the text to standard output; the path is
        ' quoted since the temp folder may hold spaces.
        Using pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Standard output is read to its end before WaitForExit, so the process cannot stall
            ' on a full pipe while the test waits for it.
            Dim text As String = pdftotext.StandardOutput.ReadToEnd()
            pdftotext.WaitForExit()
            File.Delete(pdf)
            Return text
        End Using
    End Function

    <Fact>
    Public Sub ChargeBillsExportEachBillWithItsOwnDues()
        Dim ds As New GhabzChargeDataSet
        ' Each bill gets one current-dues row, linked to it by the same GhabzNO value.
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
        ' The four texts must appear in this order, so each bill's charge follows its own title
        ' and comes before the next bill. The whole text is the failure message.
        Assert.True(places(0) >= 0 AndAlso places(0) < places(1) AndAlso places(1) < places(2) AndAlso places(2) < places(3), text)
        ' Splitting on ChargeA101 gives two parts only when it occurs once, so the first bill's
        ' dues are not printed again on the second bill.
        Assert.Equal(2, text.Split({"ChargeA101"}, StringSplitOptions.None).Length)
    End Sub

    <Fact>
    Public Sub TheLettersPrintThePersonAndHisUnitAsTheMainFormFillsThem()
        ' coreMain.ContractsAssetsAndWarningLetter (the warning letter) names its columns by hidden
        ' strings, coreMain.SettlementLetterAndUnitSideBar (the settlement letter) by plain names.
        Dim warning As New EkhtariehDataSet
        Dim row As DataRow = warning.Tables(0).NewRow()
        row(A.i.hh(17020)) = "Person1"
        row(A.i.hh(5166)) = "A101"
        row(A.i.hh(121923)) = 2500
        warning.Tables(0).Rows.Add(row)
        Dim settlement As New BargeTasviehDataSet
        row = settlement.Tables(0).NewRow()
        row("FullName") = "Person2"
        row("Vahed") = "A102"
        settlement.Tables(0).Rows.Add(row)

        ' Both reports are exported and read back into one string, in which each filled value is
        ' looked for.
        Dim text As String = PdfText(New Ekhtarieh With {.DataSource = warning}) & PdfText(New BargeTasvieh With {.DataSource = settlement})
        For Each printed As String In {"Person1", "A101", "2500", "Person2", "A102"}
            Assert.Contains(printed, text)
        Next
    End Sub

End Class
