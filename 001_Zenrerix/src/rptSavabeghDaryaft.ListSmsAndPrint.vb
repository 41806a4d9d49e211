' Lists received payments for a chosen period, person, account and pay method, shows them in the
' grid with each payment's money sources, and lets the user edit, reassign, print, export or get
' more detail on the rows. btnList_Click is the hub: it reads the filter controls, asks
' Access.Payments.ListPayments for the rows and binds them to grdResult, and most other actions
' end by calling btnList.PerformClick so the grid reflects their changes. The toggle and radio
' handlers write each choice to the per-user settings and reload the shared AllSettings cache,
' skipping that while IsLoading is True. An SMS text box and pattern box keep their text in
' settings, while the document and send-SMS buttons only show the demo-version message.
Imports Zenrerix.Core

Partial Public Class rptSavabeghDaryaft
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the report in four stages: turn the period choice into two Persian date strings,
    ''' choose the cheque filter, fetch the payment rows, then add a text column listing each
    ''' payment's money sources. When the form was not opened for a preset month or person, the
    ''' chosen period is also saved. The wait dialog is shown for the whole run and closed at the
    ''' end whether or not an error occurred.
    ''' </summary>
    Private Sub btnList_Click(sender As System.Object, e As System.EventArgs) Handles btnList.Click
        Dim WaitingBox As DevExpress.Utils.WaitDialogForm = New DevExpress.Utils.WaitDialogForm(trans.lad, trans.lae)
        Try
            Dim FromWhen As String = ""
            Dim ToWhen As String = ""
            Dim dt As Date = Now
            ' Each preset period ends today, so for a date of Now, index 1 runs from seven days
            ' back to today and index 3 from three calendar months back. Index 6 takes both bounds
            ' as typed in the date pickers. Any other index leaves both bounds as empty strings.
            Select Case cmbPeriod.SelectedIndex
                Case 0
                    FromWhen = PersianTools.GetPersianDate(dt)
                    ToWhen = PersianTools.GetPersianDate(dt)
                Case 1
                    FromWhen = PersianTools.GetPersianDate(dt.AddDays(-7))
                    ToWhen = PersianTools.GetPersianDate(dt)
                Case 2
                    FromWhen = PersianTools.GetPersianDate(dt.AddMonths(-1))
                    ToWhen = PersianTools.GetPersianDate(dt)
                Case 3
                    FromWhen = PersianTools.GetPersianDate(dt.AddMonths(-3))
                    ToWhen = PersianTools.GetPersianDate(dt)
                Case 4
                    FromWhen = PersianTools.GetPersianDate(dt.AddMonths(-6))
                    ToWhen = PersianTools.GetPersianDate(dt)
                Case 5
                    FromWhen = PersianTools.GetPersianDate(dt.AddMonths(-12))
                    ToWhen = PersianTools.GetPersianDate(dt)

                Case 6
                    FromWhen = PersianDatePickerFrom.PersianText.Text
                    ToWhen = PersianDatePickerTo.PersianText.Text
            End Select
            ' With the cheque-date switch off, every cheque is listed. With it on, the radio group
            ' picks postdated cheques (index 0) or cashed cheques (any other index).
            Dim ckpd As Core.ChequeStatus
            If Not tsCheckChequeDate.IsOn Then
                ckpd = Core.ChequeStatus.AllCheques
            Else
                If rdgrpChequeDateType.SelectedIndex = 0 Then
                    ckpd = Core.ChequeStatus.PostdatedsOnly
                Else
                    ckpd = Core.ChequeStatus.CashedOnly
                End If
            End If
            Dim itemlist As New ArrayList
            Dim res As DataTable
            ' Both calls pass the same arguments except the person argument. When no person is
            ' selected, 0 is passed in that position.
            If Me.PersonSelector1.EditValue = 0 Then
                res = Access.Payments.ListPayments(trans.tay, trans.faz, trans.fba, trans.adm, trans.lad, trans.lar, trans.lbv, tsWithCanceled.IsOn, FromWhen, ToWhen, ckpd, True, trans.laz, itemlist, trans.lad, trans.lbm, trans.tat, DatabaseConnection.ConnectionString, 0, cmbAccounts.EditValue, True, False, "", "", "", "", "", False, tsWithAccountTransfer.IsOn, "", True, True, imgcmbPayMethod.EditValue, Me.tsPrintPenaltiesAsOneRecord.IsOn, Me.tsPrintEachDuesKindAsOneRecord.IsOn)
            Else
                res = Access.Payments.ListPayments(trans.tay, trans.faz, trans.fba, trans.adm, trans.lad, trans.lar, trans.lbv, tsWithCanceled.IsOn, FromWhen, ToWhen, ckpd, True, trans.laz, itemlist, trans.lad, trans.lbm, trans.tat, DatabaseConnection.ConnectionString, Me.PersonSelector1.EditValue, cmbAccounts.EditValue, True, False, "", "", "", "", "", False, tsWithAccountTransfer.IsOn, "", True, True, imgcmbPayMethod.EditValue, Me.tsPrintPenaltiesAsOneRecord.IsOn, Me.tsPrintEachDuesKindAsOneRecord.IsOn)
            End If
            ' Extra string column that receives each row's joined money-source text. Rows with no
            ' matching source keep DBNull in this column.
            res.Columns.Add(trans.lbx, GetType(System.String))
            Dim sources As String = ""


            ' Loaded once with zero filters so the loop below can filter it in memory for each
            ' payment row, rather than querying once per row.
            Dim alltables As DataTable = Access.CostsAndPayments.GetExpensePaymentHistoryWithAssosiatedMoneySource(DatabaseConnection.ConnectionString, 0, 0)
            Dim sourceRows As DataTable
            Dim banksrcs As String = ""
            Dim chequesrcs As String = ""
            For i As Integer = 0 To res.Rows.Count - 1
                ' The row filter is the filter prefix followed by this payment's key value.
                ' ToTable copies only the rows that pass the filter.
                alltables.DefaultView.RowFilter = trans.lby & res.Rows(i)(trans.aaa)
                sourceRows = alltables.DefaultView.ToTable
                If sourceRows.Rows.Count > 0 Then
                    sources = ""
                    ' Source names are joined with a comma and a line break. For example, sources
                    ' A and B give "A," then "B" on the next line.
                    For j As Integer = 0 To sourceRows.Rows.Count - 1
                        If sources.Length > 0 Then
                            sources &= "," & vbCrLf
                        End If
                        sources &= sourceRows.Rows(j)(trans.kek)
                    Next
                    ' Only a single-source payment gets the extra text and column value appended.
                    ' With two or more sources only the names are shown.
                    If sourceRows.Rows.Count = 1 Then
                        sources &= trans.lpz & sourceRows.Rows(0)(trans.gq)
                    End If
                    res.Rows(i)(trans.lbx) = sources
                End If
            Next

            grdResult.DataSource = res
            ' Called after the column is filled, so the filled values no longer count as pending
            ' changes on the bound table.
            res.AcceptChanges()
            GridViewRecMoneys.BestFitColumns()
            ' The period is remembered only for a normal open, not when the form was started for a
            ' preset month or person, and only when the saved-period setting equals trans.lac.
            ' After saving, AllSettings is reloaded so cached reads see the new value.
            If Me.month = "" And Me.preselectedperson = 0 Then
                Dim strSavedPeriod As String = GetSettingValue(trans.jab, trans.lcc)
                If strSavedPeriod = trans.lac Then
                    Select Case cmbPeriod.SelectedIndex
                        Case 0
                            Access.Settings.SetSettingValue(trans.jeu, 0, CurrentUserName, DatabaseConnection.ConnectionString)
                        Case 1
                            Access.Settings.SetSettingValue(trans.jeu, 1, CurrentUserName, DatabaseConnection.ConnectionString)
                        Case 2
                            Access.Settings.SetSettingValue(trans.jeu, 2, CurrentUserName, DatabaseConnection.ConnectionString)
                        Case 3
                            Access.Settings.SetSettingValue(trans.jeu, 3, CurrentUserName, DatabaseConnection.ConnectionString)
                        Case 4
                            Access.Settings.SetSettingValue(trans.jeu, 4, CurrentUserName, DatabaseConnection.ConnectionString)
                        Case 5
                            Access.Settings.SetSettingValue(trans.jeu, 5, CurrentUserName, DatabaseConnection.ConnectionString)
                        ' For the custom period the From date text is stored instead of the index.
                        Case 6
                            Access.Settings.SetSettingValue(trans.jeu, Me.PersianDatePickerFrom.PersianText.Text, CurrentUserName, DatabaseConnection.ConnectionString)
                        Case 7
                            Access.Settings.SetSettingValue(trans.jeu, 7, CurrentUserName, DatabaseConnection.ConnectionString)
                    End Select
                    AllSettings = Access.Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
                End If
            End If
        Catch ex As Exception
            ' Hidden before the error box so the dialog does not cover it. Control then falls
            ' through to the Close call below.
            WaitingBox.Hide()
            Dim dr As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(System.String.Format(trans.lav, trans.nzy, ex.Message), trans.nzz, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
        WaitingBox.Close()
    End Sub

    ''' <summary>
    ''' Refuses to edit a canceled payment. Otherwise it opens optEditPayment for the focused row's
    ''' ID, then reruns the list whatever the dialog returned, so edits show at once.
    ''' </summary>
    Private Sub btnEdit_Click(sender As System.Object, e As System.EventArgs) Handles btnEdit.Click
        If GridViewRecMoneys.SelectedRowsCount = 0 Then
            Exit Sub
        End If
        If GridViewRecMoneys.GetFocusedRowCellValue(Me.colisCancel) = True Then
            Dim dr As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(trans.lbw, trans.bof, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        Else
            Dim rowhandle As Integer = GridViewRecMoneys.FocusedRowHandle
            Dim recID As Integer = CType(GridViewRecMoneys.GetFocusedRowCellValue(Me.colID), Integer)
            Dim frmex As New optEditPayment()
            frmex.RecID = recID
            Dim dr As System.Windows.Forms.DialogResult = frmex.ShowDialog()
            btnList.PerformClick()
            ' Restores focus by row position, not by ID. If the relisted rows differ, this may
            ' focus another payment.
            GridViewRecMoneys.FocusedRowHandle = rowhandle
        End If
    End Sub

    ''' <summary>
    ''' Stores the window layout under a current-user registry key when the form closes: a fixed
    ''' value when maximized, otherwise the width and height formatted with trans.mcf. CreateSubKey
    ''' opens the key if it already exists, so each close overwrites the previous value.
    ''' </summary>
    Private Sub rptSavabeghDaryaft_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Dim oHKCU As Microsoft.Win32.RegistryKey
            oHKCU = Microsoft.Win32.Registry.CurrentUser
            oHKCU = oHKCU.CreateSubKey(trans.max)
            oHKCU.SetValue(trans.lay, trans.jid)
            oHKCU.Close()
        Else
            Dim oHKCU As Microsoft.Win32.RegistryKey
            oHKCU = Microsoft.Win32.Registry.CurrentUser
            oHKCU = oHKCU.CreateSubKey(trans.max)
            oHKCU.SetValue(trans.lay, String.Format(trans.mcf, Me.Width, Me.Height))
            oHKCU.Close()
        End If
    End Sub

    ''' <summary>
    ''' The date pickers are shown only for the custom period (index 6), which is the only case in
    ''' btnList_Click that reads them.
    ''' </summary>
    Private Sub cmbPeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPeriod.SelectedIndexChanged
        If cmbPeriod.SelectedIndex = 6 Then
            lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciFromDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub btnDocuments_Click(sender As System.Object, e As System.EventArgs) Handles btnDocuments.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' Saves the switch as trans.lac or trans.lcc and refreshes AllSettings. During form load the
    ''' IsLoading guard keeps restored values from being written back.
    ''' </summary>
    Private Sub tsWithAccountTransfer_Toggled(sender As System.Object, e As System.EventArgs) Handles tsWithAccountTransfer.Toggled
        If IsLoading = False Then
            If tsWithAccountTransfer.IsOn = True Then
                Access.Settings.SetSettingValue(trans.jdq, trans.lac, CurrentUserName, DatabaseConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue(trans.jdq, trans.lcc, CurrentUserName, DatabaseConnection.ConnectionString)
            End If
            AllSettings = Access.Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
        End If
    End Sub

    ''' <summary>
    ''' The set-payer button appears only for a payment whose payer equals UnknownPayerId and that
    ''' is not canceled.
    ''' </summary>
    Private Sub GridViewRecMoneys_FocusedRowObjectChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridViewRecMoneys.FocusedRowObjectChanged
        If GridViewRecMoneys.GetFocusedRowCellValue(Me.colPayerId) = UnknownPayerId And GridViewRecMoneys.GetFocusedRowCellValue(Me.colisCancel) = False Then
            lciSetPayer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lciSetPayer.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Opens optDaryafteVajh with the focused payment's ID in unknownrecmoneyidtochange, then
    ''' relists and restores the row position as btnEdit_Click does.
    ''' </summary>
    Private Sub btnSetPayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPayer.Click
        Dim rowhandle As Integer = GridViewRecMoneys.FocusedRowHandle
        Dim frm As New optDaryafteVajh
        frm.unknownrecmoneyidtochange = CType(GridViewRecMoneys.GetFocusedRowCellValue(Me.colID), Integer)
        Dim dr As System.Windows.Forms.DialogResult = frm.ShowDialog()
        btnList.PerformClick()
        GridViewRecMoneys.FocusedRowHandle = rowhandle
    End Sub

    ''' <summary>
    ''' Selecting a person relists at once. Clearing the selector back to 0 does not, so the grid
    ''' keeps the previous person's rows until List is pressed.
    ''' </summary>
    Private Sub PersonSelector1_EditValueChanged() Handles PersonSelector1.EditValueChanged
        If Not IsLoading And Me.PersonSelector1.EditValue > 0 Then
            btnList.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking a row goes through btnEdit_Click, so the same selection and canceled-row
    ''' checks apply.
    ''' </summary>
    Private Sub GridViewRecMoneys_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridViewRecMoneys.DoubleClick
        btnEdit.PerformClick()
    End Sub

    Private Sub tsPrintPenaltiesAsOneRecord_Toggled(sender As System.Object, e As System.EventArgs) Handles tsPrintPenaltiesAsOneRecord.Toggled
        If IsLoading = False Then
            If tsPrintPenaltiesAsOneRecord.IsOn = True Then
                Access.Settings.SetSettingValue(trans.jeb, trans.lac, CurrentUserName, DatabaseConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue(trans.jeb, trans.lcc, CurrentUserName, DatabaseConnection.ConnectionString)
            End If
            AllSettings = Access.Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the grid after a change keeps results fetched under the old cheque filter from
    ''' standing as current.
    ''' </summary>
    Private Sub tsCheckChequeDate_Toggled(sender As System.Object, e As System.EventArgs) Handles tsCheckChequeDate.Toggled
        If IsLoading = False Then
            If tsCheckChequeDate.IsOn = True Then
                Access.Settings.SetSettingValue(trans.jbe, trans.lac, CurrentUserName, DatabaseConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue(trans.jbe, trans.lcc, CurrentUserName, DatabaseConnection.ConnectionString)
            End If
            AllSettings = Access.Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
            grdResult.DataSource = Nothing
        End If
        ' Kept outside the IsLoading guard so the radio group's enabled state always follows the toggle.
        lciChequeDateType.Enabled = tsCheckChequeDate.IsOn
    End Sub

    ''' <summary>
    ''' Saves trans.lco for index 0 and trans.mqb otherwise, and clears the grid for the same reason
    ''' as the cheque-date switch.
    ''' </summary>
    Private Sub rdgrpChequeDateType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdgrpChequeDateType.SelectedIndexChanged
        If IsLoading = False Then
            If rdgrpChequeDateType.SelectedIndex = 0 Then
                Access.Settings.SetSettingValue(trans.jbh, trans.lco, CurrentUserName, DatabaseConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue(trans.jbh, trans.mqb, CurrentUserName, DatabaseConnection.ConnectionString)
            End If
            AllSettings = Access.Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
            grdResult.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The cancel column is visible only when canceled rows are included. It still exists, so
    ''' btnEdit_Click and the set-payer check can read it.
    ''' </summary>
    Private Sub tsWithCanceled_Toggled(sender As System.Object, e As System.EventArgs) Handles tsWithCanceled.Toggled
        colisCancel.Visible = tsWithCanceled.IsOn
    End Sub

    ''' <summary>
    ''' Only the first editor button inserts. It appends the selected keyword, formatted by
    ''' trans.mkx, to the end of the SMS text, not at the caret.
    ''' </summary>
    Private Sub cmbKeywords_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cmbKeywords.ButtonClick
        If e.Button.Index = 0 Then
            Me.MemoExEditSMSText.Text &= String.Format(trans.mkx, cmbKeywords.SelectedItem)
        End If
    End Sub

    ''' <summary>
    ''' Button 0 stores the current SMS text as a user setting and reloads AllSettings. A failed
    ''' save shows the error text instead of the confirmation.
    ''' </summary>
    Private Sub MemoExEditSMSText_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles MemoExEditSMSText.ButtonClick
        If e.Button.Index = 0 Then
            Try
                Access.Settings.SetSettingValue(trans.jam, Me.MemoExEditSMSText.Text, CurrentUserName, DatabaseConnection.ConnectionString)
                AllSettings = Access.Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
                DevExpress.XtraEditors.XtraMessageBox.Show(trans.jda, trans.kij, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            Catch ex As Exception
                Dim dr As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(System.String.Format(trans.lav, trans.nzy, ex.Message), trans.nzz, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Every button of the pattern editor saves its text as the trans.jat setting and reloads
    ''' AllSettings.
    ''' </summary>
    Private Sub btnPattern_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnPattern.ButtonClick
        Try
            Access.Settings.SetSettingValue(trans.jat, Me.btnPattern.Text, CurrentUserName, DatabaseConnection.ConnectionString)
            AllSettings = Access.Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
            Dim dr As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(trans.jfo, trans.kij, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            Dim dr As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(System.String.Format(trans.lav, trans.nzy, ex.Message), trans.nzz, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Converts the SMS text into pattern form and copies it to the clipboard. Each placeholder
    ''' token is replaced by its counterpart wrapped on both sides by the trans.lat setting value,
    ''' defaulting to trans.lbu.
    ''' </summary>
    Private Sub btnGetForPattern_Click(sender As System.Object, e As System.EventArgs) Handles btnGetForPattern.Click
        Try
            If Not IsNothing(Me.MemoExEditSMSText.Text) Then
                Dim moneyorreal As String = GetSettingValue(trans.lat, trans.lbu)
                Dim str As String = Me.MemoExEditSMSText.Text
                ' Replacements run one after another on the growing string, so an earlier
                ' replacement's output can be matched by a later token. Reordering them can change
                ' the result. Two tokens map to the same replacement, trans.lei.
                str = str.Replace(trans.mln, moneyorreal & trans.lca & moneyorreal)
                str = str.Replace(trans.md, moneyorreal & trans.fg & moneyorreal)
                str = str.Replace(trans.mld, moneyorreal & trans.mle & moneyorreal)
                str = str.Replace(trans.aco, moneyorreal & trans.jgj & moneyorreal)
                str = str.Replace(trans.js, moneyorreal & trans.kez & moneyorreal)
                str = str.Replace(trans.dt, moneyorreal & trans.bjj & moneyorreal)
                str = str.Replace(trans.kgv, moneyorreal & trans.kee & moneyorreal)
                str = str.Replace(trans.lda, moneyorreal & trans.ldb & moneyorreal)
                str = str.Replace(trans.ldc, moneyorreal & trans.bjk & moneyorreal)
                str = str.Replace(trans.bmk, moneyorreal & trans.lee & moneyorreal)
                str = str.Replace(trans.hol, moneyorreal & trans.lcq & moneyorreal)
                str = str.Replace(trans.ahj, moneyorreal & trans.lef & moneyorreal)
                str = str.Replace(trans.csh, moneyorreal & trans.brs & moneyorreal)
                str = str.Replace(trans.lbt, moneyorreal & trans.jew & moneyorreal)
                str = str.Replace(trans.ims, moneyorreal & trans.lah & moneyorreal)
                str = str.Replace(trans.lfm, moneyorreal & trans.lrb & moneyorreal)
                str = str.Replace(trans.hi, moneyorreal & trans.lei & moneyorreal)
                str = str.Replace(trans.jk, moneyorreal & trans.lej & moneyorreal)
                str = str.Replace(trans.aak, moneyorreal & trans.lei & moneyorreal)

                ' Clipboard.SetText throws on an empty string, so an empty SMS text ends in the
                ' error box below instead of the confirmation.
                Clipboard.SetText(str, TextDataFormat.UnicodeText)
                Dim dr As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(trans.lcf, trans.kij, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(System.String.Format(trans.lav, trans.nzy, ex.Message), trans.nzz, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnSendSMS_Click(sender As System.Object, e As System.EventArgs) Handles btnSendSMS.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' Prints receipts for the selected rows only. Their IDs are collected from the grid and passed
    ''' as the item list, with empty date bounds, all cheques and canceled rows included.
    ''' </summary>
    Private Sub DropDownButtonPrint_Click(sender As System.Object, e As System.EventArgs) Handles DropDownButtonPrint.Click
        If GridViewRecMoneys.SelectedRowsCount = 0 Then Exit Sub
        Dim ids As New ArrayList
        ' GetSelectedRows returns row handles. Each handle is turned into the payment ID held in
        ' the ID column.
        Dim r As Integer() = GridViewRecMoneys.GetSelectedRows
        For i As Integer = 0 To GridViewRecMoneys.SelectedRowsCount - 1
            ids.Add(GridViewRecMoneys.GetRowCellValue(r(i), Me.colID))
        Next
        ' The penalties switch is passed on, but each-dues-kind is always False for receipts.
        Dim res As DataTable = Access.Payments.ListPayments(trans.tay, trans.faz, trans.fba, trans.adm, trans.lad, trans.lar, trans.lbv, True, "", "", Core.ChequeStatus.AllCheques, True, trans.laz, ids, trans.lad, trans.lbm, trans.tat, DatabaseConnection.ConnectionString, 0, 0, True, False, "", "", "", "", "", False, True, "", True, True, Core.PayMethods.Cash, Me.tsPrintPenaltiesAsOneRecord.IsOn, False)
        PrintReports.ResidDaryaftVajh(res, trans.kig & trans.aad, DatabaseConnection.ConnectionString, "")
    End Sub

    ''' <summary>
    ''' Details is capped at 350 pixels only while printing, so long text wraps on the page. Setting
    ''' 0 afterwards removes the cap for the on-screen grid.
    ''' </summary>
    Private Sub BarButtonItemPrintList_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemPrintList.ItemClick
        Me.colDetails.MaxWidth = 350
        PrintGrid(grdResult, trans.lre, 100, True)
        Me.colDetails.MaxWidth = 0
    End Sub

    ''' <summary>
    ''' Writes the grid as shown (visible columns, current filter) to the chosen .xlsx file.
    ''' Canceling the dialog does nothing.
    ''' </summary>
    Private Sub BarButtonItemExport2Excel_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Saves the switch like the other toggles, then, outside the load guard, keeps the penalties
    ''' option consistent with it.
    ''' </summary>
    Private Sub tsPrintEachDuesKindAsOneRecord_Toggled(sender As System.Object, e As System.EventArgs) Handles tsPrintEachDuesKindAsOneRecord.Toggled
        If IsLoading = False Then
            If tsPrintEachDuesKindAsOneRecord.IsOn = True Then
                Access.Settings.SetSettingValue(trans.jdt, trans.lac, CurrentUserName, DatabaseConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue(trans.jdt, trans.lcc, CurrentUserName, DatabaseConnection.ConnectionString)
            End If
            AllSettings = Access.Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
        End If
        ' Printing each dues kind as one record excludes the penalties option. Forcing that option
        ' off fires its Toggled handler, which saves the setting unless IsLoading is True.
        Me.lciPrintPenaltiesAsOneRecord.Enabled = Me.tsPrintEachDuesKindAsOneRecord.IsOn = False
        If Me.tsPrintEachDuesKindAsOneRecord.IsOn Then
            Me.tsPrintPenaltiesAsOneRecord.IsOn = False
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when no row is focused. Otherwise it opens optGeneralMoreInfo for the focused
    ''' payment ID with trans.mkv as the object kind. Errors from opening the form are shown, not
    ''' raised.
    ''' </summary>
    Private Sub btnMoreInfo_Click(sender As System.Object, e As System.EventArgs) Handles btnMoreInfo.Click
        If IsNothing(Me.GridViewRecMoneys.GetFocusedRow) Then
            Exit Sub
        End If
        Try
            Dim PayID As Integer = Me.GridViewRecMoneys.GetFocusedRowCellValue(Me.colID)
            Dim frm As New optGeneralMoreInfo()
            frm.objID = PayID
            frm.objKind = trans.mkv
            Dim dr As System.Windows.Forms.DialogResult = frm.ShowDialog()
        Catch ex As Exception
            Dim dr As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(System.String.Format(trans.lav, trans.nzy, ex.Message), trans.nzz, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
