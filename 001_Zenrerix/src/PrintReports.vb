' Builds a payment receipt report and opens it in a print preview. Each row of the input table
' becomes a row of the report dataset. Along the way it is filled in with database lookups (the
' person's units and group, cheque details, who inserted the payment), configured resource values
' and a logo read from disk. Once all rows are filled, a layout is chosen: either a file named in
' the resources or the compiled report class. A watermark is set when there is a single flagged
' row, and the report is previewed. The input table must have every column read by name, or the
' column indexer throws at run time.
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.Core
Imports Zenrerix.Reports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.IO

Public Class PrintReports
    ''' <summary>
    ''' RemainingDebitList is copied only into rows whose StudentId is not null and is zero or more.
    ''' An empty dt skips the loop and previews a report with no rows.
    ''' </summary>
    Public Shared Sub ResidDaryaftVajh(ByVal dt As DataTable, ByVal LogoAddress As String, ConnectionString As String, ByVal RemainingDebitList As String)

        Dim ReportDataSet As New ResidDaryaftVajhDataSet
        Dim newRow As DataRow = ReportDataSet.Tables("ResidDaryaftVajh").NewRow
        For i = 0 To dt.Rows.Count - 1
            newRow = ReportDataSet.Tables("ResidDaryaftVajh").NewRow

            newRow("Amount") = dt.Rows(i)!Amount

            newRow("TimeDuration") = dt.Rows(i)!Month
            Dim personId As Integer = dt.Rows(i)!PersonId
            ' The PersonName text depends on how many units come back. With exactly one unit, the
            ' month is followed by the unit name, plus the group name when GroupId is not 1. Any
            ' other count, including none, gives the month alone.
            Dim dtUnits As DataTable = PersonUnit.GetUnitsOfPerson(personId, ConnectionString, 0, True)
            If dtUnits.Rows.Count = 1 Then
                If dtUnits.Rows(0)!GroupId <> 1 Then
                    newRow("PersonName") = String.Format("{0} , {1} در بخش {2}", dt.Rows(i)!Month, Groups.GetGroupName(dtUnits.Rows(0)!GroupId, ConnectionString), dtUnits.Rows(0)!UnitName)
                Else
                    newRow("PersonName") = String.Format("{0} , {1}", dt.Rows(i)!Month, dtUnits.Rows(0)!UnitName)
                End If
            Else
                newRow("PersonName") = dt.Rows(i)!Month
            End If

            newRow("Date") = dt.Rows(i)!VajhDate
            newRow("VajhCount") = dt.Rows(i)!FromNumber
            ' FromNumber fills both the numeric VajhCount and a Persian words version, with the
            ' currency word appended after it.
            newRow("PersianNumber") = Zenrerix.Core.HumanReadableInteger.NumberToString(dt.Rows(i)!FromNumber, Zenrerix.Core.Language.fa) & "تومان "
            newRow("Description") = dt.Rows(i)!Description
            newRow("Name") = dt.Rows(i)!PersonName

            ' A null VajhType leaves PayType empty. Otherwise tp starts as the raw code and is
            ' replaced by the PayTypeStr display text when it matches a listed PaymentTypes value.
            ' An unmatched code is printed as it is, and an empty string stays empty.
            If IsDBNull(dt.Rows(i)!VajhType) Then
                newRow("PayType") = ""
            Else
                Dim tp As String = CType(dt.Rows(i)!VajhType, String)
                If tp.Length > 0 Then
                    Select Case tp
                        ' Card, POS, banking and damage-expense build the same detail. It is the
                        ' type label, then " , PersonName" when that is not empty, then
                        ' "-BankName" when that is neither null nor empty. For example, label X,
                        ' person A and bank B give "X , A-B".
                        Case PaymentTypes.Card
                            tp = PayTypeStr(PaymentTypes.Card)
                            newRow("VajhTypeDetail") = PayTypeStr(PaymentTypes.Card)
                            If dt.Rows(i)!PersonName.ToString.Length > 0 Then
                                newRow("VajhTypeDetail") += " , " & dt.Rows(i)!PersonName
                            End If
                            If Not IsDBNull(dt.Rows(i)!BankName) Then
                                If dt.Rows(i)!BankName.ToString.Length > 0 Then
                                    newRow("VajhTypeDetail") += "-" & dt.Rows(i)!BankName
                                End If
                            End If

                        Case PaymentTypes.Pos
                            tp = PayTypeStr(PaymentTypes.Pos)
                            newRow("VajhTypeDetail") = PayTypeStr(PaymentTypes.Pos)
                            If dt.Rows(i)!PersonName.ToString.Length > 0 Then
                                newRow("VajhTypeDetail") += " , " & dt.Rows(i)!PersonName
                            End If
                            If Not IsDBNull(dt.Rows(i)!BankName) Then
                                If dt.Rows(i)!BankName.ToString.Length > 0 Then
                                    newRow("VajhTypeDetail") += "-" & dt.Rows(i)!BankName
                                End If
                            End If
                        ' Cheque detail comes from a separate lookup by ReceivedChequeId: number,
                        ' bank, branch, owner and date joined with dashes. Without a cheque id the
                        ' detail stays unset.
                        Case PaymentTypes.Cheque
                            tp = PayTypeStr(PaymentTypes.Cheque)
                            If Not IsDBNull(dt.Rows(i)!ReceivedChequeId) Then
                                Dim chequeId As Integer = dt.Rows(i)!ReceivedChequeId
                                Dim cheque As ReceivedChequeEntity = ReceivedCheques.GetReceivedChequeEntity(chequeId, ConnectionString)
                                newRow("VajhTypeDetail") = String.Format("{0}-{1}-{2}-{3}-{4}",
                                                                         cheque.Number, cheque.Bank, cheque.Branch,
                                                                         cheque.Owner, cheque.ChequeDate)
                            End If
                        Case PaymentTypes.Banking
                            tp = PayTypeStr(PaymentTypes.Banking)
                            newRow("VajhTypeDetail") = PayTypeStr(PaymentTypes.Banking)
                            If dt.Rows(i)!PersonName.ToString.Length > 0 Then
                                newRow("VajhTypeDetail") += " , " & dt.Rows(i)!PersonName
                            End If
                            If Not IsDBNull(dt.Rows(i)!BankName) Then
                                If dt.Rows(i)!BankName.ToString.Length > 0 Then
                                    newRow("VajhTypeDetail") += "-" & dt.Rows(i)!BankName
                                End If
                            End If
                        ' Cash and reparation set only PayType and write no detail text.
                        Case PaymentTypes.Cash
                            tp = PayTypeStr(PaymentTypes.Cash)
                        Case PaymentTypes.Reparation
                            tp = PayTypeStr(PaymentTypes.Reparation)
                        Case PaymentTypes.PlaceDamageExpense
                            tp = PayTypeStr(PaymentTypes.PlaceDamageExpense)
                            newRow("VajhTypeDetail") = PayTypeStr(PaymentTypes.PlaceDamageExpense)
                            If dt.Rows(i)!PersonName.ToString.Length > 0 Then
                                newRow("VajhTypeDetail") += " , " & dt.Rows(i)!PersonName
                            End If
                            If Not IsDBNull(dt.Rows(i)!BankName) Then
                                If dt.Rows(i)!BankName.ToString.Length > 0 Then
                                    newRow("VajhTypeDetail") += "-" & dt.Rows(i)!BankName
                                End If
                            End If
                        Case PaymentTypes.Christmas
                            tp = PayTypeStr(PaymentTypes.Christmas)
                            newRow("VajhTypeDetail") = PayTypeStr(PaymentTypes.Christmas)

                    End Select
                End If

                newRow("PayType") = tp
            End If


            newRow("ClubCode") = dt.Rows(i)!ClubStudentCode
            newRow("BankCardNumber") = dt.Rows(i)!CardNumber
            newRow("PayDate") = dt.Rows(i)!PayDate

            ' A non-empty VajhDescription is appended to PayDate after a comma, so that one column
            ' carries both values.
            If dt.Rows(i)!VajhDescription.ToString <> "" Then

                newRow("PayDate") += " , " & dt.Rows(i)!VajhDescription.ToString
            End If

            newRow("Sheba") = dt.Rows(i)!ShabaNumber

            newRow("Bank") = dt.Rows(i)!Bank
            ' Both signature texts are read from resources with an empty default and are the same
            ' on every row.
            newRow("ChairmanSignature") = InformationResources.GetResourceValue("ChairmanSignature", "")
            newRow("AccountantSignature") = InformationResources.GetResourceValue("AccountantSignature", "")

            If Not IsDBNull(dt.Rows(i)!StudentId) Then
                If dt.Rows(i)!StudentId > -1 Then
                    newRow("StudentId") = dt.Rows(i)!StudentId
                    newRow("RemainingDebitTitle") = RemainingDebitList
                End If
            End If

            Try

                ' The logo file is read again for every row. A missing file or any read error
                ' leaves the row without a logo rather than stopping the print.
                If IO.File.Exists(LogoAddress) Then
                    newRow("Logo") = IO.File.ReadAllBytes(LogoAddress)
                Else
                    newRow("Logo") = Nothing
                End If
            Catch ex As Exception
                newRow("Logo") = Nothing
            End Try
            ' The receiver name is filled only when the inserting person's id is present.
            If Not IsDBNull(dt.Rows(i)!InsertedByPersonId) Then
                newRow("Reciever") = Persons.GetNameOf(dt.Rows(i)!InsertedByPersonId, ConnectionString)
            End If
            newRow("PrintDate") = PersianTools.GetPersianDateTime(Now)
            ReportDataSet.Tables("ResidDaryaftVajh").Rows.Add(newRow)

        Next

        Dim report As Zenrerix.Reports.ResidDaryafteVajh
        ' A ReportStyle resource equal to "devexpress" loads the layout from the file path held in
        ' the ResidDaryaftVajh resource. Any other value, including the default, uses the compiled
        ' report class. The loaded report is converted to ResidDaryafteVajh when assigned.
        If InformationResources.GetResourceValue("ReportStyle", "FastReport") = "devexpress" Then
            report = DevExpress.XtraReports.UI.XtraReport.FromFile(InformationResources.GetResourceValue("ResidDaryaftVajh", ""), True)
        Else
            report = New ResidDaryafteVajh
        End If

        ' The watermark is applied only when the table holds exactly one row and that row's
        ' IsOptimistic flag is true.
        If dt.Rows.Count = 1 Then
            If dt.Rows(0)!IsOptimistic Then
                report.Watermark.Text = "پیش نسخه"
            End If
        End If
        report.DataSource = Nothing

        report.DataSource = ReportDataSet

        ' CreateDocument builds the pages from the bound dataset before the modal preview opens.
        ' ShowPreviewDialog then blocks until the user closes it.
        Dim tool = New ReportPrintTool(report)
        tool.Report.CreateDocument()

        tool.ShowPreviewDialog()

    End Sub

End Class
