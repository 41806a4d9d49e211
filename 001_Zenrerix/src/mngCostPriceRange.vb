' A form for editing the price ranges of one cost kind in a grid, backed by a DataTable that
' `CostKinds` fills and persists. `LoadData` binds a fresh table to the grid, and grid edits set
' `_modified`. `Save` first checks that ranges do not overlap in row order, then sends each added,
' deleted or modified row to `CostKinds`, and reloads. Closing with unsaved edits asks the user
' whether to save, discard or stay. `CostKindId` must be set before the form loads, because
' loading, the selector and defaults for new rows all read it.
Imports Zenrerix.Core.Common
Imports Zenrerix.Core.Access
Imports Zenrerix.Core


Public Class mngCostPriceRange
    ''' <summary>
    ''' Set by `RowUpdated` and cleared only by a successful `Save`; `FormClosing` reads it to
    ''' decide whether to prompt.
    ''' </summary>
    Private _modified As Boolean = False
    Private dtCostPriceRanges As New DataTable
    ''' <summary>
    ''' Read at load time to fetch ranges and set the selector, and by `InitNewRow` to stamp new
    ''' rows.
    ''' </summary>
    Public CostKindId As Integer = 0
    Private Sub LoadData()
        Try
            dtCostPriceRanges = CostKinds.GetCostPriceRanges(CostKindId, AppSettings.Connection.ConnectionString)
            grdCostPriceRanges.DataSource = dtCostPriceRanges
            ' Discards any pending row states on the fresh table, so `Save` only sees edits made
            ' in the grid afterwards.
            dtCostPriceRanges.RejectChanges()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(L10N.Translate("ErrorMessage"), L10N.Translate("ErrorInLoadingDataCapt"), ex.Message), L10N.Translate("ErrorInLoadingDataCapt"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False on an overlap or an exception, since falling out of the Catch yields the
    ''' Boolean default. Callers use this to keep the form open.
    ''' </summary>
    Private Function Save() As Boolean
        Try
            ' Starts below any non-negative bound, so the first row passes whenever its
            ' `RangeFrom` is at least -1.
            Dim previousRangeTo As Double = -1
            For numIndex As Integer = 0 To dtCostPriceRanges.Rows.Count - 1
                ' Deleted rows have no current values to read, so they are left out of the overlap
                ' check.
                If dtCostPriceRanges.Rows(numIndex).RowState = DataRowState.Deleted Then
                    Continue For
                End If
                ' Rows are compared in table order, not sorted order. With 0–100 then 50–200, 50 <
                ' 100 fails. With 0–100 then 100–200, the shared bound passes because equality is
                ' allowed.
                If dtCostPriceRanges.Rows(numIndex)("RangeFrom") < previousRangeTo Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("دامنه اعداد تکراری است، تناقضی در مقادیر دامنه ها وجود دارد.", "خطا در دامنه اعداد", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
                previousRangeTo = dtCostPriceRanges.Rows(numIndex)("RangeTo")
            Next
            For numIndex As Integer = 0 To dtCostPriceRanges.Rows.Count - 1
                Select Case dtCostPriceRanges.Rows(numIndex).RowState
                    Case DataRowState.Added
                        Dim row As New Zenrerix.Core.Access.CostPriceRange
                        row.Amount = dtCostPriceRanges.Rows(numIndex)("Amount")
                        row.SubtractionItem = dtCostPriceRanges.Rows(numIndex)("SubtractionItem")
                        row.CostKindId = dtCostPriceRanges.Rows(numIndex)("CostKindId")
                        row.RangeFrom = dtCostPriceRanges.Rows(numIndex)("RangeFrom")
                        row.RangeTo = dtCostPriceRanges.Rows(numIndex)("RangeTo")
                        CostKinds.InsertPriceRange(row, LoginInfo.LoggerId, AppSettings.Connection.ConnectionString)
                        ' Only added rows are accepted here. `LoadData` below replaces the whole
                        ' table anyway, so deleted and modified rows need no separate accept.
                        dtCostPriceRanges.Rows(numIndex).AcceptChanges()
                    Case DataRowState.Deleted
                        ' A deleted row's `Id` can only be read through its Original version.
                        CostKinds.DeletePriceRange(dtCostPriceRanges.Rows(numIndex)("Id", DataRowVersion.Original), LoginInfo.LoggerId, AppSettings.Connection.ConnectionString)
                    Case DataRowState.Modified
                        Dim row As New Zenrerix.Core.Access.CostPriceRange
                        row.Amount = dtCostPriceRanges.Rows(numIndex)("Amount")
                        row.SubtractionItem = dtCostPriceRanges.Rows(numIndex)("SubtractionItem")
                        row.CostKindId = dtCostPriceRanges.Rows(numIndex)("CostKindId")
                        row.RangeFrom = dtCostPriceRanges.Rows(numIndex)("RangeFrom")
                        row.RangeTo = dtCostPriceRanges.Rows(numIndex)("RangeTo")
                        ' Updates are keyed by `Id`, which inserts do not set.
                        row.Id = dtCostPriceRanges.Rows(numIndex)("Id")
                        CostKinds.UpdatePriceRange(row, LoginInfo.LoggerId, AppSettings.Connection.ConnectionString)
                End Select
            Next
            ' Reloading replaces the bound table, so the grid shows stored ids and clean row
            ' states. If an exception occurs, rows already sent stay sent and no reload happens.
            LoadData()
            _modified = False
            Return True
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(L10N.Translate("ErrorMessage"), L10N.Translate("ErrorInLoadingDataCapt"), ex.Message), L10N.Translate("ErrorInLoadingDataCapt"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        If (Save()) Then
            ' The flyout appears only when every row was saved.
            FlyoutPanel1.ShowPopup()
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Me_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If _modified Then
            ' Button3 is Cancel, so Enter keeps the form open. Choosing No closes the form and
            ' drops the edits.
            Select Case DevExpress.XtraEditors.XtraMessageBox.Show(L10N.Translate("DataWontSavePromptQuestion"), "...ذخیره ت&غییرات¸", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                Case DialogResult.Yes
                    ' A failed save also cancels the close, so the user can correct the rows.
                    If Not Save() Then
                        e.Cancel = True
                    End If
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub Me_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The setting is compared as text. If it is missing, it defaults to "True" and the filter
        ' row is shown.
        If AppSettings.GetSettingValue("AutoFiltersInGrids", "True") = "True" Then
            GridViewCostPriceRanges.OptionsView.ShowAutoFilterRow = True
        Else
            GridViewCostPriceRanges.OptionsView.ShowAutoFilterRow = False
        End If
        CostKindSelector1.LoadData(Zenrerix.Core.ExpenseType.All)
        CostKindSelector1.EditValue = CostKindId
        ' The table loads after the selector, using the same `CostKindId`.
        LoadData()
    End Sub

    Private Sub GridViewCostPriceRanges_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewCostPriceRanges.RowUpdated
        ' Fires once a row edit is committed to the bound table, which marks the form dirty.
        _modified = True
    End Sub

    Private Sub GridViewCostPriceRanges_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewCostPriceRanges.InitNewRow
        ' New rows inherit the form's cost kind, which `Save` then sends with the insert.
        ' `SubtractionItem` starts at 0.
        GridViewCostPriceRanges.SetRowCellValue(e.RowHandle, colCostKindId, CostKindId)
        GridViewCostPriceRanges.SetRowCellValue(e.RowHandle, colSubtractionItem, 0)
    End Sub

    Private Sub GridViewCostPriceRanges_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridViewCostPriceRanges.ValidatingEditor
        ' A value that is neither Nothing, DBNull nor empty text is accepted at once. Only empty
        ' input reaches the column check below.
        If e.Value IsNot Nothing AndAlso Not IsDBNull(e.Value) Then
            If e.Value.ToString.Length > 0 Then
                Return
            End If
        End If

        ' Columns are matched by control name. Empty values in any other column pass.
        Select Case GridViewCostPriceRanges.FocusedColumn.Name
            Case "colFrom"
                e.Valid = False
                e.ErrorText = "فیلد الزامی است"
            Case "colTo"
                e.Valid = False
                e.ErrorText = "فیلد الزامی است"
            Case "colAmount"
                e.Valid = False
                e.ErrorText = "فیلد الزامی است"
            Case "colSubtractionItem"
                e.Valid = False
                e.ErrorText = "فیلد الزامی است"
        End Select
    End Sub

    Private Sub GridViewCostPriceRanges_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewCostPriceRanges.ValidateRow
        ' `ValidatingEditor` only sees cells that were actually edited. This row check catches
        ' required cells left untouched and blocks the row from being committed.
        If IsDBNull(GridViewCostPriceRanges.GetRowCellValue(e.RowHandle, colFrom)) Then
            e.Valid = False
            GridViewCostPriceRanges.SetColumnError(colFrom, "فیلد الزامی است")
        End If
        If IsDBNull(GridViewCostPriceRanges.GetRowCellValue(e.RowHandle, colTo)) Then
            e.Valid = False
            GridViewCostPriceRanges.SetColumnError(colTo, "فیلد الزامی است")
        End If
        If IsDBNull(GridViewCostPriceRanges.GetRowCellValue(e.RowHandle, colAmount)) Then
            e.Valid = False
            GridViewCostPriceRanges.SetColumnError(colAmount, "فیلد الزامی است")
        End If
        If IsDBNull(GridViewCostPriceRanges.GetRowCellValue(e.RowHandle, colSubtractionItem)) Then
            e.Valid = False
            GridViewCostPriceRanges.SetColumnError(colSubtractionItem, "فیلد الزامی است")
        End If
    End Sub
End Class
