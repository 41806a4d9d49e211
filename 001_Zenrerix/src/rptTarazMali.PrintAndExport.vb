' Builds a print preview of the balance report and exports the result grid to Excel. The print
' handler needs dsRep to be loaded. It fills a typed report dataset in a fixed order: one header
' row, then detail rows from dsRep.Tables(1), then optional summary tables taken from the form's
' own controls and dsRep.Tables(2). It then picks a report layout, either from a file or built in,
' and previews it. A wait dialog stays open while the document is built and is closed on both the
' success and the error path.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Core

Partial Public Class rptTarazMali
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Source data for printing, read by table index (1 and 2); while it is Nothing the print
    ''' handler shows an error and builds nothing.
    ''' </summary>
    Dim dsRep As DataSet

    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        If IsNothing(dsRep) Then
            XtraMessageBox.Show(GetString(220030), GetString(14553), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' Created before the Try so that both the normal path and the Catch can hide it; the Close
        ' after the Try runs in either case.
        Dim waitForm As New WaitDialogForm(GetString(79850), GetString(79885))
        Try

            Dim reportData As New Zenrerix.Reports.GozareshTarazMaliDataSet
            Dim row As DataRow = reportData.Tables(GetString(79926)).NewRow
            ' The logo is read only when the file exists; a read failure leaves the column Nothing
            ' instead of stopping the print.
            If IO.File.Exists(A.k.ProgramFolder & GetString(47181)) Then
                Try
                    row(GetString(32092)) = IO.File.ReadAllBytes(A.k.ProgramFolder & GetString(47181))
                Catch ex As Exception
                    row(GetString(32092)) = Nothing
                End Try
            End If
            row(GetString(16665)) = A.l.SettingValue(GetString(47108), "")
            Dim GName As String = ""
            ' A value above zero counts as a chosen group. GName is reused in the title below, so
            ' with no group the title gets an empty segment there.
            If Me.GroupSelector1.EditValue > 0 Then
                GName = Me.GroupSelector1.GetSelectedGroupName() & GetString(28374)
                row(GetString(450)) = GName
            Else
                row(GetString(450)) = ""
            End If

            Dim AccountName As String = ""
            ' The column gets the plain account text, while AccountName, with its prefix and
            ' suffix, is used only inside the title string.
            If Me.cmbAccounts.EditValue > 0 Then
                AccountName = GetString(220089) & Me.cmbAccounts.Text & GetString(28374)
                row(GetString(16427)) = Me.cmbAccounts.Text
            Else
                row(GetString(16427)) = ""
            End If

            row(GetString(80201)) = String.Format(GetString(211111), GName, AccountName, GetString(1922), Me.PersianDatePicker1.PersianText.Text, Me.PersianDatePicker2.PersianText.Text)
            row(GetString(135088)) = String.Format(GetString(129976), Me.PersianDatePicker1.PersianText.Text, Me.PersianDatePicker2.PersianText.Text)
            row(GetString(47252)) = PersianTools.GetPersianDateTime(Date.Now)
            ' The header row is added only after all its fields are set, and there is exactly one
            ' per report.
            reportData.Tables(GetString(79926)).Rows.Add(row)
            ' One detail row per row of dsRep.Tables(1), copying five columns; an empty table
            ' yields a report with only the header.
            For i = 0 To dsRep.Tables(1).Rows.Count - 1
                waitForm.Caption = GetString(79850)
                row = reportData.Tables(GetString(220100)).NewRow
                row(GetString(220109)) = dsRep.Tables(1).Rows(i)(GetString(217067))
                row(GetString(220136)) = dsRep.Tables(1).Rows(i)(GetString(127641))
                row(GetString(220167)) = dsRep.Tables(1).Rows(i)(GetString(217195))
                row(GetString(52996)) = dsRep.Tables(1).Rows(i)(GetString(127749))
                row(GetString(99718)) = dsRep.Tables(1).Rows(i)(GetString(217256))
                reportData.Tables(GetString(220100)).Rows.Add(row)
            Next
            ' The extra sections copy the text shown in the form's boxes and group captions, so
            ' the printed figures match what is on screen.
            If tsWithAdditionalInfo.IsOn Then

                row = reportData.Tables(GetString(218269)).NewRow
                row(GetString(218316)) = Me.txtStockBefore.Text
                row(GetString(218444)) = Me.txtExtraPaidBefore.Text
                row(GetString(218384)) = Me.txtObligationsBefore.Text
                row(GetString(220194)) = Me.lcgBefore.Text
                reportData.Tables(GetString(218269)).Rows.Add(row)

                row = reportData.Tables(GetString(217644)).NewRow
                row(GetString(220213)) = Me.txtAllInAmount.Text
                row(GetString(220246)) = Me.txtAllOutAmount.Text
                row(GetString(217695)) = Me.txtStockRemained.Text
                row(GetString(220279)) = Me.txtUnknownPayments.Text
                row(GetString(217856)) = Me.txtExtraPaid.Text
                row(GetString(217954)) = Me.txtObligationsRemained.Text
                row(GetString(220194)) = Me.lcgAmalkard.Text
                reportData.Tables(GetString(217644)).Rows.Add(row)

                For i = 0 To dsRep.Tables(2).Rows.Count - 1
                    waitForm.Caption = GetString(79850)
                    row = reportData.Tables(GetString(220342)).NewRow
                    ' Looks up the account name once per row by casting the id to Integer. A
                    ' non-numeric id throws, and the error goes to the Catch below.
                    row(GetString(493)) = Zenrerix.Core.Access.Accounts.GetName(CInt(dsRep.Tables(2).Rows(i)(GetString(127995))), A.l.Connection.ConnectionString)
                    row(GetString(127881)) = dsRep.Tables(2).Rows(i)(GetString(128837))
                    row(GetString(100915)) = dsRep.Tables(2).Rows(i)(GetString(127641))
                    row(GetString(100926)) = dsRep.Tables(2).Rows(i)(GetString(127749))
                    row(GetString(128864)) = dsRep.Tables(2).Rows(i)(GetString(128877))
                    reportData.Tables(GetString(220342)).Rows.Add(row)
                Next
                ' The cheque and Motalebat rows are added only when their layout groups are set to
                ' Always visible; otherwise those tables stay empty.
                If lcgCheques.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                    row = reportData.Tables(GetString(38221)).NewRow
                    row(GetString(89677)) = txtRecCheques.Text
                    row(GetString(220355)) = lciRecCheques.Text
                    row(GetString(89417)) = txtIssuedCheques.Text
                    row(GetString(220392)) = lciIssuedCheques.Text
                    reportData.Tables(GetString(38221)).Rows.Add(row)
                End If

                If lcgMotalebat.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always Then
                    row = reportData.Tables(GetString(217445)).NewRow
                    row(GetString(220425)) = Me.txtDiscountsRegged.Text
                    row(GetString(220498)) = Me.txtSummaryRec.Text
                    row(GetString(217578)) = Me.txtSummaryRemained.Text
                    row(GetString(220194)) = Me.lcgMotalebat.Text
                    reportData.Tables(GetString(217445)).Rows.Add(row)
                End If
            End If

            Dim r As Zenrerix.Reports.GozareshTarazMali
            ' If the setting matches, the layout is loaded from the file path in another setting;
            ' a missing or bad path throws into the Catch.
            If A.l.SettingValue(GetString(137982), GetString(25648)) = GetString(7209) Then
                r = XtraReport.FromFile(A.l.SettingValue(GetString(138041), ""), True)
            Else
                r = New Zenrerix.Reports.GozareshTarazMali()
            End If
            r.DataSource = reportData

            Dim objRep As New ReportPrintTool(r)
            ' Pages are generated before the wait dialog is hidden, so it stays visible during the
            ' slow step; the preview is then shown modally.
            objRep.Report.CreateDocument(False)
            waitForm.Hide()
            objRep.ShowPreviewDialog()


        Catch ex As Exception
            ' Any failure, including layout loading or the name lookups, hides the dialog and
            ' shows the exception message.
            waitForm.Hide()

            XtraMessageBox.Show(String.Format(GetString(1811), GetString(1922), ex.Message), GetString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        waitForm.Close()
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' Exports the grid's current contents to .xlsx at the chosen path. A cancelled dialog does
        ' nothing, and the export does not depend on dsRep being set.
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub
End Class
