' Lists dues in a DevExpress grid, filtered by person and unit selectors and by either a
' monthly-charge month or a chosen period, and lets the user print, edit, delete, group and
' collapse them. ListData builds the date range and filter, fetches a DataTable through
' Zenrerix.Core.Access.Dues and binds it to grdDues. Edit and delete gather IDs from the selected
' rows, treating dues types 6, 7 and 9 as system dues. After a change they reload the list by
' clicking btnList, which runs ListData. The grouping handler resets column order and sorting
' before it applies a grouping, and the custom group summary shows a balance.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Core.Reports
Partial Public Class optDues
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(Me.grdDues, "Dues", 100, True)
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        ' Row handles come from the view. Negative handles belong to group rows, so the check
        ' below keeps only data rows.
        Dim selectedRows() As Integer = Me.grdviewDues.GetSelectedRows
        Dim selectedId As Generic.List(Of Integer) = New Generic.List(Of Integer)

        ' The loop walks the selection backwards, so IDs are collected in reverse selection order.
        For ind As Integer = selectedRows.Length - 1 To 0 Step -1
            If selectedRows(ind) > -1 Then
                Dim dueType As Integer = CInt(Me.grdviewDues.GetRowCellValue(selectedRows(ind), colDuesTypeId))

                Select Case dueType
                    Case 6, 7, 9
                        ' The error appears only when a single row is selected. In a multi-row
                        ' selection, system dues are dropped without a message and the other rows
                        ' are still edited.
                        If selectedRows.Length = 1 Then
                            Dim dr As DialogResult = XtraMessageBox.Show("CanNotEditSystematicDues", "Caption.Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        End If

                    Case Else
                        ' A zero ID converts to False, so rows with ID 0 are never passed to the
                        ' edit form.
                        If (CBool(Me.grdviewDues.GetRowCellValue(selectedRows(ind), colID))) Then
                            Dim currentId As Integer = CInt(Me.grdviewDues.GetRowCellValue(selectedRows(ind), colID))
                            selectedId.Add(currentId)
                        End If

                End Select
            End If
        Next

        ' If every selected row was skipped, no dialog opens.
        If selectedId.Count > 0 Then
            Dim frm As optDueEdit = New optDueEdit
            frm.SelectedIdsToEdit = selectedId
            Dim dialogRes As DialogResult = frm.ShowDialog
            ' The list is reloaded only when the edit form returns Yes. Other results leave the
            ' grid data unchanged.
            If dialogRes = Windows.Forms.DialogResult.Yes Then
                btnList.PerformClick()
            End If

            ' For a single selection the focus goes back to the edited row's handle. That handle
            ' points at whatever row now sits in that position.
            If selectedRows.Length = 1 Then
                Me.grdviewDues.FocusedRowHandle = selectedRows(0)
            End If

        End If
    End Sub

    Private Sub cmbPeriod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPeriod.SelectedIndexChanged
        ' Index 6 is the custom range. It matches Case 6 in ListData, which reads the two date
        ' pickers shown here.
        If cmbPeriod.SelectedIndex = 6 Then
            lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub ListData()

        ' The wait dialog is hidden after a successful load and closed after the Try block in
        ' every case.
        Dim frm As DevExpress.Utils.WaitDialogForm = New DevExpress.Utils.WaitDialogForm("OpeningPleaseWait", "Solution")
        Try

            Dim dateFrom As String = ""
            Dim dateTo As String = ""
            Dim DuesKindList As ArrayList = New ArrayList
            ' The focused handle is captured before the rebind so that it can be restored
            ' afterwards. It is restored by position, not by record.
            Dim SelectedRowHandle As Integer = Me.grdviewDues.FocusedRowHandle

            '------------------------------------------ Units ---------------------------------------------------------

            Dim lngUnitId As Integer = 0


            ' The selector value is used only when positive. Otherwise the ID passed to the filter
            ' stays 0.
            If PersonSelector1.EditValue > 0 Then
                lngUnitId = PersonSelector1.EditValue
            End If

            Dim lstGropsId As Generic.List(Of Integer) = New Generic.List(Of Integer)

            ' The group list stays empty unless the unit selector holds a positive value.
            If UnitSelector1.EditValue > 0 Then
                lstGropsId.Add(UnitSelector1.EditValue)
            End If

            Dim dtDues As DataTable
            If chkOnlyMonthlyCharges.Checked Then

                Dim strUseMonthlyChargctUsageForFirstQuarterOfeveryYear As String = A.l.SettingValue("UseQuarterForMonthlyCharges", "0")

                ' With the setting at "1", the month index is read as a quarter and mapped to that
                ' quarter's first month. For example, index 2 gives 2*3+1 = 7, so the range is
                ' YYYY/07/01 to YYYY/07/30. Otherwise index 2 gives month 03. Either way the range
                ' covers days 1 to 30 of one month.
                If strUseMonthlyChargctUsageForFirstQuarterOfeveryYear = "1" Then
                    dateFrom = cmbYears.SelectedItem & "/" & CInt(cmbMonth.SelectedIndex * 3 + 1).ToString("00") & "/01"
                    dateTo = cmbYears.SelectedItem & "/" & CInt(cmbMonth.SelectedIndex * 3 + 1).ToString("00") & "/30"
                Else
                    dateFrom = cmbYears.SelectedItem & "/" & CInt(cmbMonth.SelectedIndex + 1).ToString("00") & "/01"
                    dateTo = cmbYears.SelectedItem & "/" & CInt(cmbMonth.SelectedIndex + 1).ToString("00") & "/30"
                End If

                ' In this mode the type list stays empty and exactly one due kind, read from
                ' settings, is used.
                Dim glType As List(Of Integer) = New List(Of Integer)
                Dim gldueKind As List(Of Integer) = New List(Of Integer)
                gldueKind.Add(Convert.ToInt32(A.l.SettingValue("DuekindForMonthlyReport", "0")))

                Dim showOptionalDues As Boolean = False

                ' Optional dues are excluded, and cmbPayStatus supplies the payment status filter
                ' in both branches.
                dtDues = Zenrerix.Core.Access.Dues.GetDuesAsDataTable(Zenrerix.Core.Access.Dues.GetDuesFilter(lngUnitId, lstGropsId, 0, dateFrom, dateTo, glType, gldueKind, showOptionalDues, "", "", 0, 0), "", "", General.DTLocal.ConnectionString, False, True, False, Zenrerix.Core.GroupByType.Unit, True, False, False, True, cmbPayStatus.EditValue, "", "", Zenrerix.Core.ChequeStatus.All, 0, False)
            Else
                Dim dtNow As DateTime = Now

                ' Cases 0 to 5 count back from the current moment and convert both ends to Persian
                ' date strings. For example, Case 1 runs from seven days ago to today.
                Select Case cmbPeriod.SelectedIndex
                    Case 0 '------------ امروز 
                        dateFrom = Zenrerix.Core.PersianTools.GetPersianDate(dtNow)
                        dateTo = Zenrerix.Core.PersianTools.GetPersianDate(dtNow)
                    Case 1 '------------ یک هفته اخیر 
                        dateFrom = Zenrerix.Core.PersianTools.GetPersianDate(dtNow.AddDays(-7))
                        dateTo = Zenrerix.Core.PersianTools.GetPersianDate(dtNow)
                    Case 2 ' ------------- یک ماه اخیر
                        dateFrom = Zenrerix.Core.PersianTools.GetPersianDate(dtNow.AddMonths(-1))
                        dateTo = Zenrerix.Core.PersianTools.GetPersianDate(dtNow)
                    Case 3 ' ------------ 3 ماه اخیر
                        dateFrom = Zenrerix.Core.PersianTools.GetPersianDate(dtNow.AddMonths(-3))
                        dateTo = Zenrerix.Core.PersianTools.GetPersianDate(dtNow)
                    Case 4 ' -------------- 6 ماه اخیر
                        dateFrom = Zenrerix.Core.PersianTools.GetPersianDate(dtNow.AddMonths(-6))
                        dateTo = Zenrerix.Core.PersianTools.GetPersianDate(dtNow)
                    Case 5 '--------------- 12 ماه اخیر
                        dateFrom = Zenrerix.Core.PersianTools.GetPersianDate(dtNow.AddMonths(-12))
                        dateTo = Zenrerix.Core.PersianTools.GetPersianDate(dtNow)
                    Case 6 ' -------------- بازه زمانی دلخواه
                        dateFrom = PersianDatePickerFrom.PersianText.Text
                        dateTo = PersianDatePickerTo.PersianText.Text

                End Select

                ' Dues types and kinds come from the multi-selector, in place of the
                ' settings-based kind used in the monthly branch.
                Dim selectedItems As MultiDuesKindSelectedItems = MultiDuesKindSelector1.GetSelectedItems()
                Dim types As List(Of Integer) = selectedItems.SelectedDuesTypes
                Dim kinds As List(Of Integer) = selectedItems.SelectedDuesKinds
                dtDues = Zenrerix.Core.Access.Dues.GetDuesAsDataTable(Zenrerix.Core.Access.Dues.GetDuesFilter(lngUnitId, lstGropsId, 0, dateFrom, dateTo, types, kinds, False, "", "", 0, 0), "", "", General.DTLocal.ConnectionString, False, True, False, Zenrerix.Core.GroupByType.Unit, True, False, False, True, cmbPayStatus.EditValue, "", "", Zenrerix.Core.ChequeStatus.All, 0, False)
            End If

            ' The grid is rebound only on success. When an exception occurs, the grid keeps its
            ' previous data source.
            Me.grdDues.DataSource = dtDues
            Me.grdviewDues.BestFitColumns()
            Me.grdviewDues.FocusedRowHandle = SelectedRowHandle
            frm.Hide()

        Catch ex As Exception
            ' Load errors are reported in a message box and not rethrown.
            Dim dr As DialogResult = XtraMessageBox.Show(String.Format("ErrorInSqlQueryExecution", "Loading", ex.Message), "Caption.Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try

        frm.Close()
    End Sub

    Private Sub btnList_Click(sender As Object, e As EventArgs) Handles btnList.Click
        ListData()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' With no rows selected, the handler does nothing.
            If Me.grdviewDues.SelectedRowsCount > 0 Then

                Dim selectedRows() As Integer = Me.grdviewDues.GetSelectedRows
                Dim selectedId As ArrayList = New ArrayList
                Dim ShowMsgDeleteDuesWithPayment As Boolean = False

                ' Cancel is the default button, and only Yes continues.
                Dim dr As DialogResult = XtraMessageBox.Show("Are_you_sure_you_want_to_delete_this_due", "Caption.Delete", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If dr = Windows.Forms.DialogResult.Yes Then

                    For ind As Integer = selectedRows.Length - 1 To 0 Step -1

                        ' Rows whose ID is 0 add no ID, but they are still checked for partial
                        ' payments further down.
                        If CBool(Me.grdviewDues.GetRowCellValue(selectedRows(ind), colID)) Then

                            Dim currentId As Integer = CInt(Me.grdviewDues.GetRowCellValue(selectedRows(ind), colID))
                            Dim DueType As Integer = CInt(Me.grdviewDues.GetRowCellValue(selectedRows(ind), colDuesTypeId))

                            Select Case DueType
                                Case 6, 7, 9
                                    XtraMessageBox.Show("CanNotDeleteSystematicDues", "Caption.Error", MessageBoxButtons.OK, MessageBoxIcon.Asterisk, MessageBoxDefaultButton.Button1)
                                    ' A single system due anywhere in the selection aborts the
                                    ' whole delete, and nothing is deleted.
                                    Return
                                Case Else
                                    selectedId.Add(currentId)
                            End Select
                        End If

                        ' A positive partial paid amount on any selected row triggers the payment
                        ' warning below.
                        If Me.grdviewDues.GetRowCellValue(selectedRows(ind), colPartialPaidAmount) > 0 Then
                            ShowMsgDeleteDuesWithPayment = True
                        End If

                    Next

                    If ShowMsgDeleteDuesWithPayment Then
                        ' Only a Yes answer continues to the delete. No and Cancel abort it.
                        If Not XtraMessageBox.Show("CantDeleteDuesWithPaymentPleaseDeletePaymentFirst", "Caption.OPTGAM", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then Return

                    End If

                    If selectedId.Count > 0 Then
                        ' Deletion runs with the current user's ID. A confirmation flyout is then
                        ' shown and the list is reloaded.
                        Zenrerix.Core.Access.Dues.Delete(selectedId, A.k.UserId, General.DTLocal.ConnectionString)
                        Me.FlyoutPanel1.ShowPopup()
                        btnList.PerformClick()

                    Else
                        ' When no eligible ID was collected, the form owns the flyout that reports
                        ' no due was selected.
                        FlyoutPanelNoDueSelected.OwnerControl = Me
                        FlyoutPanelNoDueSelected.ShowPopup()
                    End If
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("ErrorInSqlQueryExecution", "Loading", ex.Message), "Caption.Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        End Try
    End Sub


    Private Sub grdviewDues_CustomSummaryCalculate(sender As Object, e As DevExpress.Data.CustomSummaryEventArgs) Handles grdviewDues.CustomSummaryCalculate
        If e.IsGroupSummary Then
            ' The custom group summary is the difference between the first two group summary items
            ' of the same group. For example, 500 and 200 give a balance of 300.
            Dim MoneyValue As Decimal = Me.grdviewDues.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.grdviewDues.GroupSummary(0), DevExpress.XtraGrid.GridGroupSummaryItem))
            Dim PartialPaidAmountValue As Decimal = Me.grdviewDues.GetGroupSummaryValue(e.GroupRowHandle, TryCast(Me.grdviewDues.GroupSummary(1), DevExpress.XtraGrid.GridGroupSummaryItem))
            Dim balance = MoneyValue - PartialPaidAmountValue
            e.TotalValue = balance
        End If
    End Sub

    Private Sub cmbGroupBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGroupBy.SelectedIndexChanged
        ' Grouping is cleared and every column is given a visible position. This brings back any
        ' column hidden by an earlier grouping, so that the choice below starts from a fixed
        ' layout.
        Me.grdviewDues.ClearGrouping()
        Me.colID.VisibleIndex = 1
        Me.colDuesDate.VisibleIndex = 2
        Me.colUnitGroupName.VisibleIndex = 3
        Me.colUnitName.VisibleIndex = 4
        Me.colPersonName.VisibleIndex = 5
        Me.colDueKindAsText.VisibleIndex = 6
        Me.colAdditionalTitle.VisibleIndex = 7
        Me.colMoney.VisibleIndex = 8

        Me.colPartialPaidAmount.VisibleIndex = 9

        Me.colPaid.VisibleIndex = 10
        Me.colComment.VisibleIndex = 11

        ' The default sort is by date, newest first, then by ID descending.
        Me.grdviewDues.ClearSorting()
        Me.colDuesDate.SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        Me.colDuesDate.SortIndex = 0
        Me.colID.SortOrder = DevExpress.Data.ColumnSortOrder.Descending
        Me.colID.SortIndex = 1

        ' Each grouped column is hidden because its value already shows in the group rows. Case 3
        ' nests units inside groups, and Case 5 leaves the list ungrouped.
        Select Case cmbGroupBy.SelectedIndex
            Case 0
                colDuesDate.Group()
                colDuesDate.Visible = False

            Case 1
                colDueKindAsText.Group()
                colDueKindAsText.Visible = False

            Case 2
                colPersonID.Group()
                colPersonID.Visible = False

            Case 3
                colGroupId.Group()
                colUnitName.Group()
                colGroupId.Visible = False
                colUnitName.Visible = False

            Case 4
                colGroupId.Group()
                colGroupId.Visible = False

            Case 5

        End Select


        ' The group column is hidden when the group repository holds a single item, whatever
        ' grouping was chosen.
        If Me.RepositoryItemImageComboBoxGroups.Items.Count = 1 Then
            colGroupId.Visible = False
        End If
    End Sub
    Private Sub btnCollapseExpand_Click(sender As Object, e As EventArgs) Handles btnCollapseExpand.Click

        ' The state of the first group row decides the action. If it is expanded, the top level is
        ' collapsed; otherwise every group is expanded.
        If Me.grdviewDues.GetRowExpanded(-1) Then
            Me.grdviewDues.CollapseGroupLevel(0)
        Else
            Me.grdviewDues.ExpandAllGroups()
        End If
    End Sub

End Class
