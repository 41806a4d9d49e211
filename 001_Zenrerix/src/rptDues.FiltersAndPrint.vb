' Keeps the dues report form's results tied to its filters and turns the shown results into a
' printed report or an Excel file. Nearly every filter handler calls ClearGridResult, so rows left
' from an earlier filter set are removed once a filter changes. The dues-kind handler also fills
' the top group and group combos when exactly one dues type and no kinds are chosen. Printing
' reads the grid's current rows as display text into a typed DataSet with one header row of logo,
' company name, filter-based title and run date, then previews it. Printing right after a filter
' change therefore gives a report with no detail rows.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.Reports

Partial Public Class rptDues
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmbAggregateType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAggregateType.SelectedIndexChanged
        ' Any aggregate choice except the first shows the group-per-person option and picks a sort
        ' index from the checkbox: 2 when it is checked, 5 when it is not. Index 0 hides the
        ' option but leaves the checkbox value unchanged.
        If cmbAggregateType.SelectedIndex > 0 Then
            lciGroupPerPerson.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            If chkGroupPerPerson.Checked Then
                ' Changing cmbSortType here also fires cmbSortType_SelectedIndexChanged, which
                ' clears the grid again before the ClearGridResult call below.
                cmbSortType.SelectedIndex = 2
            Else
                cmbSortType.SelectedIndex = 5
            End If
        Else
            lciGroupPerPerson.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ClearGridResult()
    End Sub

    Private Sub MultiDuesKindSelector1_SelectedItemsChanged() Handles MultiDuesKindSelector1.SelectedItemsChanged
        Try
            Dim SelectedDuesKindIDs = MultiDuesKindSelector1.GetSelectedItems
            ' And evaluates both counts. The group combos only apply when a single dues type is
            ' selected with no individual kinds under it.
            If SelectedDuesKindIDs.SelectedDuesTypes.Count = 1 And SelectedDuesKindIDs.SelectedDuesKinds.Count = 0 Then
                lciTopGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

                ' Both combos are emptied and reset to no selection. A blank first entry is then
                ' added so the user can go back to no group filter. Clearing cmbGroup can fire
                ' cmbGroup_SelectedIndexChanged, which also clears the grid.
                cmbTopGroup.Properties.Items.Clear()
                cmbTopGroup.SelectedIndex = -1
                Dim xNewItem As Integer = cmbTopGroup.Properties.Items.Add("")
                cmbGroup.Properties.Items.Clear()
                cmbGroup.SelectedIndex = -1
                xNewItem = cmbGroup.Properties.Items.Add("")
                Dim lstDuesKinds As List(Of DuesKind) = DuesKinds.GetDuesKinds(SelectedDuesKindIDs.SelectedDuesTypes(0), True, True, A.l.Connection.ConnectionString, "", "")
                For Each oDuesKind As DuesKind In lstDuesKinds
                    If oDuesKind.TopGroup <> "" Then
                        ' IndexOf skips values already listed, so each distinct non-empty group is
                        ' added once, in first-seen order. For example, kinds with TopGroup "A",
                        ' "B", "A" give the items "", "A", "B".
                        If cmbTopGroup.Properties.Items.IndexOf(oDuesKind.TopGroup) < 0 Then
                            xNewItem = cmbTopGroup.Properties.Items.Add(oDuesKind.TopGroup)
                        End If
                    End If
                    If oDuesKind.Group <> "" Then
                        If cmbGroup.Properties.Items.IndexOf(oDuesKind.Group) < 0 Then
                            xNewItem = cmbGroup.Properties.Items.Add(oDuesKind.Group)
                        End If
                    End If
                Next
            Else
                ' Hiding the combos keeps their items and text. The print title checks visibility
                ' before using them, so a hidden selection is left out of the title.
                lciTopGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciGroup.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
            ClearGridResult()
        Catch ex As Exception
            ' If loading the kinds fails, ClearGridResult is skipped and the grid keeps its
            ' previous contents.
            Dim msgResult As DialogResult = XtraMessageBox.Show(String.Format(Language.ErrLoadDetails, Translate.Msg(0), ex.Message), Translate.Msg(5), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Every filter change empties the grid through ClearGridResult.
    ''' </summary>
    Private Sub PersonSelector1_EditValueChanged() Handles PersonSelector1.EditValueChanged
        ClearGridResult()
    End Sub
    Private Sub MultiUnitSelector1_EditValueChanged() Handles MultiUnitSelector1.EditValueChanged
        ClearGridResult()
    End Sub
    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        ClearGridResult()
    End Sub


    Private Sub PersianDatePickerFrom_DateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersianDatePickerFrom.DateChanged
        ClearGridResult()
    End Sub

    Private Sub PersianDatePickerTo_DateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersianDatePickerTo.DateChanged
        ClearGridResult()
    End Sub

    Private Sub PersianDatePickerPaidFrom_DateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersianDatePickerPaidFrom.DateChanged
        ClearGridResult()
    End Sub

    Private Sub PersianDatePickerPaidTo_DateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersianDatePickerPaidTo.DateChanged
        ClearGridResult()
    End Sub

    Private Sub rdgrpChequeDateType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdgrpChequeDateType.SelectedIndexChanged
        ClearGridResult()
    End Sub

    Private Sub chkGroupPerPerson_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGroupPerPerson.CheckedChanged
        ClearGridResult()
    End Sub

    Private Sub cmbSortType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSortType.SelectedIndexChanged
        ClearGridResult()
    End Sub

    Private Sub cmbGroup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGroup.SelectedIndexChanged
        ClearGridResult()
    End Sub

    Private Sub DropDownButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DropDownButtonPrint.Click
        ' The wait dialog is created outside the Try. Both the success path and the error path
        ' hide it, and it is closed after the Try in either case.
        Dim msgDialog As New DevExpress.Utils.WaitDialogForm(Language.AnalysingData, Language.Running)

        Try

            ' Creating DataSet of report and filling it with data
            Dim dsData As GozareshBedehihayeAshkhasDataSet = New GozareshBedehihayeAshkhasDataSet
            Dim rndrData As DataRow = dsData.Tables("GozareshBedehihayeAshkhasInfo").NewRow()
            ' The Logo column is set only when the file exists. If reading fails it is set to
            ' Nothing, so the report still prints without a logo.
            If File.Exists(PicturesAbsoluteFolder & SettingsFileName) Then
                Try
                    rndrData("Logo") = File.ReadAllBytes(PicturesAbsoluteFolder & SettingsFileName)
                Catch ex As Exception
                    rndrData("Logo") = Nothing
                End Try
            End If
            ' A.l.SettingValue is given "" as its second argument.
            rndrData("CompanyName") = A.l.SettingValue("CompanyName", "")

            ' Data related to the report itself
            Dim rptTitle As String = ""
            ' The title is built in a fixed order: dues kinds, top group, group, person, units,
            ' unit group, dues date period, pay status, paid date period.
            rptTitle = "بدهی اشخاص مربوط به: " & MultiDuesKindSelector1.GetSelectedItemsAsText

            If lciTopGroup.Visible = True And cmbTopGroup.Text <> "" Then
                rptTitle += "  و گروه " & cmbTopGroup.Text
            End If
            If lciGroup.Visible = True And cmbGroup.Text <> "" Then
                rptTitle += "  و گروه " & cmbGroup.Text
            End If

            If PersonSelector1.EditValue > 0 Then
                rptTitle += "  متعلق به شخص " & PersonSelector1.PersonName
            End If
            ' Each selected unit costs one GetUnitById lookup. The first-unit flag puts the
            ' separator only between entries, so two units give "G1 - U1 و G2 - U2" with no
            ' leading separator.
            If MultiUnitSelector1.EditValue.Count > 0 Then
                rptTitle += " در واحدهای "
                Dim blnIsFirstUnit As Boolean = True
                For Each UnitID As Integer In MultiUnitSelector1.EditValue
                    If blnIsFirstUnit = False Then
                        rptTitle += " و "
                    Else
                        blnIsFirstUnit = False
                    End If
                    Dim oUnit As Unit = Units.GetUnitById(UnitID, A.l.Connection.ConnectionString)
                    rptTitle += oUnit.GroupName & " - " & oUnit.UnitName
                Next
            End If
            If lciUnitsGroup.Visible And GroupSelector1.EditValue > 0 Then
                rptTitle &= Language.GroupOfUnits & GroupSelector1.GetSelectedGroupName
            End If
            ' Index 6 writes the explicit from and to dates. Indices below 6 use the selected
            ' item's own text. Indices above 6 add nothing to the title. The paid period below
            ' follows the same rule.
            If cmbPeriod.SelectedIndex = 6 Then
                rptTitle += Language.DuesDate & PersianDatePickerFrom.PersianText.Text & " " & Language.To & " " & PersianDatePickerTo.PersianText.Text
            ElseIf cmbPeriod.SelectedIndex < 6 Then
                rptTitle &= Language.DuesDate & cmbPeriod.SelectedItem
            End If

            ' Every pay status except value 4 is named in the title.
            If cmbPayStatus.EditValue <> 4 Then
                rptTitle += Language.PayStatus & cmbPayStatus.Text
            End If
            If cmbPaidPeriod.SelectedIndex = 6 Then
                rptTitle += Language.PaidDateText & PersianDatePickerPaidFrom.PersianText.Text & " " & Language.To & " " & PersianDatePickerPaidTo.PersianText.Text
            ElseIf cmbPaidPeriod.SelectedIndex < 6 Then
                rptTitle &= Language.PaidDateText & cmbPaidPeriod.SelectedItem
            End If

            rndrData("ReportTitle") = rptTitle
            rndrData("RunDate") = PersianTools.GetPersianDateTime(Date.Now)
            dsData.Tables("GozareshBedehihayeAshkhasInfo").Rows.Add(rndrData)

            ' The loop walks visible indices and maps each one to a row handle. Rows therefore
            ' follow the grid's current sort and filter, and values are copied as the grid
            ' displays them.
            Dim intRowHandle As Integer = -1
            Dim strPreviousUnitNo As String = ""
            For rowIndex As Integer = 0 To grdviewDues.RowCount - 1
                msgDialog.Caption = Language.AnalysingData
                Dim rndrData1 As DataRow = dsData.Tables("GozareshBedehihayeAshkhas").NewRow()
                intRowHandle = grdviewDues.GetRowHandle(rowIndex)
                rndrData1("DuesDate") = grdviewDues.GetRowCellDisplayText(intRowHandle, colDuesDate)
                rndrData1("UnitNo") = grdviewDues.GetRowCellDisplayText(intRowHandle, colUnitName)
                rndrData1("PersonName") = grdviewDues.GetRowCellDisplayText(intRowHandle, colPersonName)
                rndrData1("AddDueKind") = grdviewDues.GetRowCellDisplayText(intRowHandle, colDueKindAsText)
                Dim strAdditionalTitle = grdviewDues.GetRowCellDisplayText(intRowHandle, colAdditionalTitle)
                If strAdditionalTitle.Length > 0 Then
                    rndrData1("AddDueKind") &= "-" & strAdditionalTitle
                End If
                rndrData1("Amount") = Convert.ToDouble(grdviewDues.GetRowCellDisplayText(intRowHandle, colAmount)).ToString("N0")
                rndrData1("PaidAmount") = Convert.ToDouble(grdviewDues.GetRowCellDisplayText(intRowHandle, colPaidAmount)).ToString("N0")
                ' UnitPayMethod starts from the same formatted paid amount as PaidAmount.
                rndrData1("UnitPayMethod") = Convert.ToDouble(grdviewDues.GetRowCellDisplayText(intRowHandle, colPaidAmount)).ToString("N0")
                ' This compares the two formatted strings. When Amount and PaidAmount match, for
                ' example both "500,000", the paid date is appended after a hyphen.
                If rndrData1("Amount") = rndrData1("PaidAmount") Then
                    rndrData1("UnitPayMethod") &= "-" & grdviewDues.GetRowCellDisplayText(intRowHandle, colPaidDate)
                End If
                rndrData1("RemainderToPay") = Convert.ToDouble(grdviewDues.GetRowCellDisplayText(intRowHandle, colRemainigAmount)).ToString("N0")
                rndrData1("Comment") = grdviewDues.GetRowCellDisplayText(intRowHandle, colComment)
                dsData.Tables("GozareshBedehihayeAshkhas").Rows.Add(rndrData1)
            Next

            Dim Report As GozareshBedehihayeAshkhas
            ' Loading report design again
            If A.l.SettingValue(ReportSourceName, DefaultReportSource) = DefaultStorageReport Then
                Report = CType(DevExpress.XtraReports.UI.XtraReport.FromFile(A.l.SettingValue(ReportKindName, ""), True), GozareshBedehihayeAshkhas)
            Else
                Report = New GozareshBedehihayeAshkhas()
            End If

            Report.DataSource = dsData

            Dim objNewRptPT As New DevExpress.XtraReports.UI.ReportPrintTool(Report)
            ' Pages are generated here, before the wait dialog is hidden, so the dialog stays up
            ' while the document is built.
            objNewRptPT.Report.CreateDocument(False)

            msgDialog.Hide()
            ' The preview is modal. The handler does not continue to Close until the preview
            ' window is closed.
            objNewRptPT.ShowPreviewDialog() ' preview in preview form

        Catch ex As Exception
            ' The wait dialog is hidden first so it does not cover the error message box.
            msgDialog.Hide()
            Dim msgResult As DialogResult = XtraMessageBox.Show(String.Format(Language.ErrLoadDetails, Translate.Msg(0), ex.Message), Translate.Msg(5), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        msgDialog.Close()
    End Sub
    Private Sub BarButtonItemExport2Excel_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            ' The grid is exported exactly as shown, without the report title or header data.
            ' Cancelling the dialog writes nothing.
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub
End Class
