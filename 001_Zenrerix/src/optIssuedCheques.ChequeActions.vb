' Handles the events of the issued-cheques form: cancelling a cheque or setting its pay date,
' adding cheques, saving grid edits in one batch, printing the grid under a title built from the
' active filters, and opening the chequebook and related-cost windows. Actions that can change
' data reload the form through RefreshForm when their dialog returns OK, and every filter control
' change calls RefreshGridFilter. ChangesDone is set whenever a grid row is updated and cleared
' after a successful batch save. The chequebook and related-cost windows read a stored
' "WIDTHxHEIGHT" size from the current user's registry and open maximized when none is stored.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports Microsoft.Win32
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.Core

Partial Public Class optIssuedCheques
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Add/Edit/Remove"

    ''' <summary>
    ''' Cancelling goes through several guards before anything changes: a row must be selected, and
    ''' its collection (Vosool) date must be empty. The user must then confirm, and confirm again if
    ''' the cheque is used in an expense payment. The change itself is made by the pay/return date
    ''' dialog. Only an OK result from it shows the success flyout and reloads the form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If grdViewIssuedCheques.SelectedRowsCount < 1 Then
            XtraMessageBox.Show("لطفا چک دریافتی مورد نظر را از لیست انتخاب نمایید", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ' The DBNull test comes first, so the string comparison below only runs when the cell
        ' holds a real value.
        If Not (IsDBNull(grdViewIssuedCheques.GetFocusedRowCellValue(colVosoolDate))) Then
            If grdViewIssuedCheques.GetFocusedRowCellValue(colVosoolDate) <> "" Then
                XtraMessageBox.Show("این چک در دوره مورد نظر وصول گردیده است. در صورتیکه مایل به ابطال آن هستید لطفا از منوی برگشت وصولی استفاده نمایید.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End If

        ' The default button is Cancel (Button3), so pressing Enter does not confirm. Any answer
        ' other than Yes stops here.
        If XtraMessageBox.Show("آیا مایل به ابطال این چک می باشید ؟", "Confirm", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim issuedChequeId As Integer = CInt(grdViewIssuedCheques.GetFocusedRowCellValue(colID))

        ' A cheque used in an expense payment needs a second confirmation. Cheques that are not
        ' used skip straight to the dialog.
        If Access.IssuedCheques.UsedInExpensePayment(issuedChequeId, GlobalItems.Config.ConnectionString) = True Then
            If XtraMessageBox.Show("این چک به عنوان هزینه در یک سند اضافه شده است با پرداخت آن حذفش خواهد شد (به جز چک‌هایی که از اسناد قابل پرداخت باز هستند)آیا مایل به ادامه هستید؟", "Confirm", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If

        Try

            Dim chequeId As Integer = CInt(grdViewIssuedCheques.GetFocusedRowCellValue(colID))
            Dim opt As New optIssuedChequesSetChequePayReturnDate
            opt.ChequeID = chequeId
            ' Setting Vosool to False is the only difference between this call and the pay-date
            ' path in btnSetChequePayDate_Click, which leaves the property untouched.
            opt.Vosool = False
            If opt.ShowDialog = Windows.Forms.DialogResult.OK Then
                lblMessage.Text = "چک با موفقیت برگشت وصولی خورده است."
                FlyoutPanel1.ShowPopup()
                RefreshForm()
            End If

        Catch ex As Exception
            Dim result As DialogResult = XtraMessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the same dialog as cancelling, but without the collection-date check, the
    ''' confirmations or the expense-payment check. The grid reloads only when the dialog returns
    ''' OK.
    ''' </summary>
    Private Sub btnSetChequePayDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetChequePayDate.Click
        If grdViewIssuedCheques.SelectedRowsCount < 1 Then
            Dim result As DialogResult = XtraMessageBox.Show("لطفا چک دریافتی مورد نظر را از لیست انتخاب نمایید", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Else

            Dim chequeId As Integer = CInt(grdViewIssuedCheques.GetFocusedRowCellValue(colID))
            Dim opt As New optIssuedChequesSetChequePayReturnDate
            opt.ChequeID = chequeId
            If opt.ShowDialog = Windows.Forms.DialogResult.OK Then
                RefreshForm()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any committed grid row edit marks the form as having unsaved changes. btnSaveChanges_Click
    ''' resets the flag after a successful save.
    ''' </summary>
    Private Sub grdViewIssuedCheques_RowUpdated(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles grdViewIssuedCheques.RowUpdated
        ChangesDone = True
    End Sub

    ''' <summary>
    ''' The add dialog does its own saving. This form only reloads when the dialog returns OK.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim opt As New optIssuedChequesAdd
        If opt.ShowDialog = Windows.Forms.DialogResult.OK Then
            RefreshForm()
        End If
    End Sub

#End Region

#Region "Tooolbar"

    ''' <summary>
    ''' Builds a report title by appending text for the account filter and each of the three date
    ''' filters, in the order check date, pay date, collection date. The grid is then previewed
    ''' under that title.
    ''' </summary>
    Private Sub btnPrintList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintList.Click

        Dim _dateText As String = "گزارش صفحات چک پرداختنی "

        ' Account text is added only when the combo's value is above zero. A zero or negative
        ' value leaves the title without an account part.
        If cmbAccounts.EditValue > 0 Then
            _dateText = _dateText & " مربوط به حساب " & cmbAccounts.SelectedItem.ToString
        End If


        ' Now is read once, so all three date ranges in the title share the same reference moment
        ' even if the clock ticks during the build.
        Dim _now As Date = Now
        ' Indices 0 to 5 are ranges ending today: 0 is today only, 1 starts seven days back, and 2
        ' to 5 start 1, 3, 6 and 12 months back. For example, index 3 prints from the date three
        ' months before now through today. Index 6 prints the custom pickers' text as entered. Any
        ' other index adds nothing to the title.
        Select Case cmbCheckDatePeriod.SelectedIndex
            Case 0
                _dateText = _dateText & " از تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
                _dateText = _dateText & " تا تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 1
                _dateText = _dateText & " از تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddDays(-7))
                _dateText = _dateText & " تا تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 2
                _dateText = _dateText & " از تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-1))
                _dateText = _dateText & " تا تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 3
                _dateText = _dateText & " از تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-3))
                _dateText = _dateText & " تا تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 4
                _dateText = _dateText & " از تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-6))
                _dateText = _dateText & " تا تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 5
                _dateText = _dateText & " از تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-12))
                _dateText = _dateText & " تا تاریخ چک: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 6
                _dateText = _dateText & " از تاریخ چک: " & PersianDatePickerCheckDateFrom.PersianText.Text
                _dateText = _dateText & " تا تاریخ چک: " & PersianDatePickerCheckDateTo.PersianText.Text
        End Select

        ' Pay-date filter, using the same index-to-range mapping as the check-date filter above.
        Select Case cmbPayDatePeriod.SelectedIndex
            Case 0
                _dateText = _dateText & " از تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
                _dateText = _dateText & " تا تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 1
                _dateText = _dateText & " از تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddDays(-7))
                _dateText = _dateText & " تا تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 2
                _dateText = _dateText & " از تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-1))
                _dateText = _dateText & " تا تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 3
                _dateText = _dateText & " از تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-3))
                _dateText = _dateText & " تا تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 4
                _dateText = _dateText & " از تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-6))
                _dateText = _dateText & " تا تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 5
                _dateText = _dateText & " از تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-12))
                _dateText = _dateText & " تا تاریخ پرداخت: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 6
                _dateText = _dateText & " از تاریخ پرداخت: " & PersianDatePickerPayDateFrom.PersianText.Text
                _dateText = _dateText & " تا تاریخ پرداخت: " & PersianDatePickerPayDateTo.PersianText.Text
        End Select

        ' Collection-date filter, again with the same mapping. Index 6 reads the Vosool pickers.
        Select Case cmbVosoolDatePeriod.SelectedIndex
            Case 0
                _dateText = _dateText & " از تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
                _dateText = _dateText & " تا تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 1
                _dateText = _dateText & " از تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddDays(-7))
                _dateText = _dateText & " تا تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 2
                _dateText = _dateText & " از تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-1))
                _dateText = _dateText & " تا تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 3
                _dateText = _dateText & " از تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-3))
                _dateText = _dateText & " تا تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 4
                _dateText = _dateText & " از تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-6))
                _dateText = _dateText & " تا تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 5
                _dateText = _dateText & " از تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now.AddMonths(-12))
                _dateText = _dateText & " تا تاریخ وصول: " & Zenrerix.Core.PersianTools.GetPersianDate(_now)
            Case 6
                _dateText = _dateText & " از تاریخ وصول: " & PersianDatePickerVosoolDateFrom.PersianText.Text
                _dateText = _dateText & " تا تاریخ وصول: " & PersianDatePickerVosoolDateTo.PersianText.Text
        End Select

        A.l.ShowPrintPreview(grdIssuedCheques, _dateText, 100, True)

    End Sub

    ''' <summary>
    ''' Opens the chequebook window modally at its last saved size. Afterwards the chequebooks are
    ''' reloaded so the form sees any changes made there.
    ''' </summary>
    Private Sub btnCheckBooks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckBooks.Click
        Dim frm As New optCheckBooks
        Dim saveSetting As String
        ' CreateSubKey opens the key or creates it if missing, so a first run gets Nothing from
        ' GetValue instead of an error. Using releases the registry handle afterwards.
        Using sizeKey As RegistryKey = Registry.CurrentUser.CreateSubKey(Config.RootSubKey)
            saveSetting = CStr(sizeKey.GetValue(Config.WindowSizeKey))
        End Using
        ' A missing or empty setting falls back to a maximized window, so the size parsing below
        ' only runs on a stored string.
        If (Not saveSetting = "" And Not saveSetting = Nothing) Then
            frm.WindowState = FormWindowState.Normal
            ' Splits the string at "x". For example, "1024x768" gives a Width of 1024 from the
            ' text before the x and a Height of 768 from the text after it.
            frm.Width = CInt(saveSetting.Substring(0, saveSetting.IndexOf("x")))
            frm.Height = CInt(saveSetting.Substring(saveSetting.IndexOf("x") + 1))
        Else
            frm.WindowState = FormWindowState.Maximized
        End If
        Dim result As DialogResult = frm.ShowDialog
        ' The cheque books are reloaded whatever result the chequebook dialog returns.
        FillCheckBooks()
    End Sub

    ''' <summary>
    ''' Index 6 is the custom range. Its From/To pickers appear only for that choice and are hidden
    ''' for the preset ranges. The grid is re-filtered on every change.
    ''' </summary>
    Private Sub cmbCheckDatePeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCheckDatePeriod.SelectedIndexChanged
        If (cmbCheckDatePeriod.SelectedIndex = 6) Then
            lciCheckDateFrom.Visibility = LayoutVisibility.Always
            lciCheckDateTo.Visibility = LayoutVisibility.Always
        Else
            lciCheckDateFrom.Visibility = LayoutVisibility.Never
            lciCheckDateTo.Visibility = LayoutVisibility.Never
        End If

        RefreshGridFilter()
    End Sub

    ''' <summary>
    ''' Writes grid edits back in one batch call. Modified rows become entities with their current
    ''' values, and deleted rows become removal entities. Rows used in expense payments are left
    ''' out, and the user is told so after the loop.
    ''' </summary>
    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        ' An empty table has nothing to save, so this returns without touching the filter or the
        ' database.
        If (_issuedChequesDatatable.Rows.Count = 0) Then
            Exit Sub
        End If

        ' Column filters are cleared before the rows are walked, ahead of the save.
        grdViewIssuedCheques.ClearColumnsFilter()

        Dim _hasUsed As Boolean = False
        Dim _updateIds As New ArrayList
        Dim _removeIds As New ArrayList
        Dim _updateList As New ArrayList
        Try
            ' The DataTable's RowState, not the grid, decides what happens to each row.
            For rowIndex As Integer = 0 To _issuedChequesDatatable.Rows.Count - 1
                Select Case _issuedChequesDatatable.Rows(rowIndex).RowState
                    ' Unchanged, Added and Detached rows are not sent to the database by this
                    ' method.
                    Case DataRowState.Unchanged
                    Case DataRowState.Added
                    Case DataRowState.Modified
                        Dim chequeId As Integer = CInt(_issuedChequesDatatable.Rows(rowIndex).Item(Entities.IssuedChequeFields.Id.Name))
                        ' The entity is created with the row's Id, and its fields are overwritten
                        ' from the row's current values before it is queued for update.
                        Dim chequeEn As New IssuedChequeEntity(chequeId)

                        ' AccountId and Amount are cast straight from the cell. Comment and
                        ' CheckBookId turn DBNull into Nothing, because a CStr or cast of DBNull
                        ' would throw.
                        chequeEn.AccountId = CType(_issuedChequesDatatable.Rows(rowIndex).Item(Entities.IssuedChequeFields.AccountId.Name), Integer?)
                        chequeEn.Amount = CType(_issuedChequesDatatable.Rows(rowIndex).Item(Entities.IssuedChequeFields.Amount.Name), Double?)
                        chequeEn.ChequeDate = CStr(_issuedChequesDatatable.Rows(rowIndex).Item(Entities.IssuedChequeFields.ChequeDate.Name))
                        chequeEn.Number = CStr(_issuedChequesDatatable.Rows(rowIndex).Item(Entities.IssuedChequeFields.Number.Name))
                        If (Not IsDBNull(_issuedChequesDatatable.Rows(rowIndex).Item(Entities.IssuedChequeFields.Comment.Name))) Then
                            chequeEn.Comment = CStr(_issuedChequesDatatable.Rows(rowIndex).Item(Entities.IssuedChequeFields.Comment.Name))
                        Else
                            chequeEn.Comment = Nothing
                        End If
                        If (Not IsDBNull(_issuedChequesDatatable.Rows(rowIndex).Item(Entities.IssuedChequeFields.CheckBookId.Name))) Then
                            chequeEn.CheckBookId = CType(_issuedChequesDatatable.Rows(rowIndex).Item(Entities.IssuedChequeFields.CheckBookId.Name), Integer?)
                        Else
                            chequeEn.CheckBookId = Nothing
                        End If

                        _updateList.Add(chequeEn)
                    Case DataRowState.Detached
                    Case DataRowState.Deleted
                        ' A deleted DataRow only exposes its Original version. Reading the Id with
                        ' the default (current) version would throw
                        ' DeletedRowInaccessibleException.
                        Dim chequeId As Integer = CInt(_issuedChequesDatatable.Rows(rowIndex)(Entities.IssuedChequeFields.Id.Name, DataRowVersion.Original))
                        ' Cheques used in an expense payment are neither removed nor reported one
                        ' by one. The flag triggers a single notice after the loop.
                        If (Access.IssuedCheques.UsedInExpensePayment(chequeId, GlobalItems.Config.ConnectionString) = True) Then
                            _hasUsed = True
                            Continue For
                        Else
                            Dim chequeEn As New IssuedChequeEntity(chequeId)
                            _removeIds.Add(chequeEn)
                        End If
                End Select
            Next

            If (_hasUsed = True) Then
                Dim result As DialogResult = XtraMessageBox.Show("چک هایی که در اسناد پرداختی استفاده شده اند تغییر داده نشد", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If

            ' Updates and removals go to the database together in one call, together with the
            ' current user's id.
            Access.IssuedCheques.BatchEdit(_updateIds, _removeIds, _updateList, A.k.UserId, GlobalItems.Config.ConnectionString)

            lblMessage.Text = "تغییرات با موفقیت اعمال شد"
            FlyoutPanel1.ShowPopup()

            ' The flag is cleared before RefreshForm reloads the table, so the reload starts from
            ' a clean state.
            ChangesDone = False
            RefreshForm()
        Catch ex As Exception
            ' Any failure in the loop or the batch call is shown as an access-denied message
            ' naming the EditIssuedCheque permission and the exception text. ChangesDone stays
            ' True in that case.
            Dim result As DialogResult = XtraMessageBox.Show(String.Format(Config.AccessDeniedMessageTemplate, Config.PermissionDetail.EditIssuedCheque, ex.Message), Config.AccessDeniedMessageTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Pay-date counterpart of the check-date handler. Index 6 shows the custom pickers, and the
    ''' grid is re-filtered on every change.
    ''' </summary>
    Private Sub cmbPayDatePeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPayDatePeriod.SelectedIndexChanged
        If (cmbPayDatePeriod.SelectedIndex = 6) Then
            lciPayDateFrom.Visibility = LayoutVisibility.Always
            lciPayDateTo.Visibility = LayoutVisibility.Always
        Else
            lciPayDateFrom.Visibility = LayoutVisibility.Never
            lciPayDateTo.Visibility = LayoutVisibility.Never
        End If

        RefreshGridFilter()
    End Sub

    ''' <summary>
    ''' Collection-date counterpart, following the same index 6 rule as the other two date filters.
    ''' </summary>
    Private Sub cmbVosoolDatePeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVosoolDatePeriod.SelectedIndexChanged
        If (cmbVosoolDatePeriod.SelectedIndex = 6) Then
            lciVosoolDateFrom.Visibility = LayoutVisibility.Always
            lciVosoolDateTo.Visibility = LayoutVisibility.Always
        Else
            lciVosoolDateFrom.Visibility = LayoutVisibility.Never
            lciVosoolDateTo.Visibility = LayoutVisibility.Never
        End If

        RefreshGridFilter()
    End Sub

    ''' <summary>
    ''' Reloads the list from the data source. It does not save pending grid edits first.
    ''' </summary>
    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click
        RefreshForm()
    End Sub

    ''' <summary>
    ''' Opens the related-cost window only when a row is selected and the focused Id is above -1.
    ''' </summary>
    Private Sub btnRelatedCosts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRelatedCosts.Click
        If grdViewIssuedCheques.SelectedRowsCount > 0 Then
            If grdViewIssuedCheques.GetFocusedRowCellValue(colID) > -1 Then
                Dim _frm As New optIssuedChequesRelatedCosts
                _frm.IssuedChequeID = CInt(grdViewIssuedCheques.GetFocusedRowCellValue(colID))
                Dim saveSetting As String
                Using sizeKey As RegistryKey = Registry.CurrentUser.CreateSubKey(Config.RootSubKey)
                    ' Uses its own registry value, separate from the chequebook window, so each
                    ' window keeps its own stored size. The string is parsed the same way.
                    saveSetting = CStr(sizeKey.GetValue(Config.RelatedCostsWindowSizeKey))
                End Using
                If (Not saveSetting = "" And Not saveSetting = Nothing) Then
                    _frm.WindowState = FormWindowState.Normal
                    _frm.Width = CInt(saveSetting.Substring(0, saveSetting.IndexOf("x")))
                    _frm.Height = CInt(saveSetting.Substring(saveSetting.IndexOf("x") + 1))
                Else
                    _frm.WindowState = FormWindowState.Maximized
                End If
                Dim result As DialogResult = _frm.ShowDialog
            End If
        End If

    End Sub


    ''' <summary>
    ''' Every picker date change re-filters the grid. These handlers do not check whether the custom
    ''' range is currently selected.
    ''' </summary>
    Private Sub PersianDatePickerCheckDateFrom_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePickerCheckDateFrom.DateChanged
        RefreshGridFilter()
    End Sub

    Private Sub PersianDatePickerCheckDateTo_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePickerCheckDateTo.DateChanged
        RefreshGridFilter()
    End Sub

    Private Sub PersianDatePickerPayDateFrom_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePickerPayDateFrom.DateChanged
        RefreshGridFilter()
    End Sub

    Private Sub PersianDatePickerPayDateTo_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePickerPayDateTo.DateChanged
        RefreshGridFilter()
    End Sub

    Private Sub PersianDatePickerVosoolDateFrom_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePickerVosoolDateFrom.DateChanged
        RefreshGridFilter()
    End Sub

    Private Sub PersianDatePickerVosoolDateTo_DateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersianDatePickerVosoolDateTo.DateChanged
        RefreshGridFilter()
    End Sub

#End Region

End Class
