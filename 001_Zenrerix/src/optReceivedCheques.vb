' Lists received cheques in a grid, filtered by cheque date, receipt date, cash-received date,
' account and several toggles, and opens dialogs that return a cheque, set its pay date or edit
' it. Callers preset the public filter fields before the form loads. Load copies those fields into
' the controls, fills the account list and clicks List, which runs ShowReceivedCheques.
' ShowReceivedCheques turns each period combo into a pair of Persian date strings, queries the
' cheques, adds payer and expense details in memory, and binds the result. Changing any period or
' date picker clears the grid until List is pressed again, and every dialog that returns OK
' triggers a new listing.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccessDBSpecific
Imports Zenrerix.Reports
Imports DevExpress.XtraGrid.Columns
Imports Microsoft.Win32

Public Class optReceivedCheques
    ''' <summary>
    ''' Set whenever the grid commits an edited row.
    ''' </summary>
    Private isEdited As Boolean = False    'Is any field updated?
    ''' <summary>
    ''' Stays True while Load sets the controls and becomes False at the end of Load, so
    ''' tsWithCanceled_Toggled saves the setting only when the user changes the toggle.
    ''' </summary>
    Private isEditable As Boolean = True
    ''' <summary>
    ''' Callers set these date strings before showing the form. If either bound of a pair is
    ''' non-empty, Load switches that period combo to Custom and copies both strings into its date
    ''' pickers.
    ''' </summary>
    Public CheckDateDurationstart As String = "" 'از تاریخ
    Public CheckDateDurationEnd As String = "" ' تا تاریخ
    Public RecDateDurationstart As String = "" 'از تاریخ
    Public RecDateDurationEnd As String = "" ' تا تاریخ
    ''' <summary>
    ''' Initial state of the not-received toggle, which is passed straight to the cheque query.
    ''' </summary>
    Public WithNotReceived As Boolean = True
    Public RecAmountDateDurationstart As String = ""
    Public RecAmountDateDurationEnd As String = ""
    ''' <summary>
    ''' Initial account filter. 0 matches the "all" entry that Load puts first in the account combo.
    ''' </summary>
    Public AccountId As Integer = 0
    ''' <summary>
    ''' Initial state of the toggle that keeps or drops cheques whose receipt has paid an expense.
    ''' </summary>
    Public ShowUsedInCosts As Boolean = True
    Private Sub btnClose1_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmContacts_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The auto-filter row is shown only when the general grid setting equals
            ' VisibleValues.Visible.
            If GetAppSettingValue(SettingCategories.GridSettings, SettingSubCategory.General) = VisibleValues.Visible Then
                GridViewReceivedCheques.OptionsView.ShowAutoFilterRow = True
            Else
                GridViewReceivedCheques.OptionsView.ShowAutoFilterRow = False
            End If
            ' The stored value for this form decides whether returned cheques are included.
            ' Setting tsWithCanceled here does not save anything, because isEditable is still
            ' True.
            Dim TmpSglValue As String = GetAppSettingValue(SettingCategories.optReceivedChequesDetails, VisibleValues.Hidden)
            If TmpSglValue = VisibleValues.Visible Then
                tsWithCanceled.IsOn = True
            Else
                tsWithCanceled.IsOn = False
            End If
            ' The combo is cleared before filling, so the list starts from the "all" entry each
            ' time the form loads.
            cmbAccounts.Properties.Items.Clear()
            Dim objAccounts As List(Of Account) = Accounts.GetAccounts(m_objApplicationInfo.ConnectionString, False)
            Dim itm As ImageComboBoxItem
            Dim indx As Integer
            itm = New ImageComboBoxItem()
            ' The first entry has value 0, which is also the default AccountId and means no
            ' account filter.
            itm.Description = LoadString(2990)  'همه
            itm.Value = 0
            indx = Me.cmbAccounts.Properties.Items.Add(itm)
            For i As Integer = 0 To objAccounts.Count - 1
                itm = New ImageComboBoxItem()
                itm.Description = objAccounts(i).Name
                itm.Value = objAccounts(i).Id
                indx = Me.cmbAccounts.Properties.Items.Add(itm)
                ' The same item objects also go into the grid's account repository, so the account
                ' column shows names instead of ids.
                Me.RepositoryItemImageComboBoxAccounts.Items.Add(itm)
            Next
            ' From here on, tsWithCanceled changes are treated as user actions that are saved and
            ' trigger a new listing.
            isEditable = False
            ' An AccountId that matches no item leaves the combo showing no selection, and CInt of
            ' its EditValue then feeds the query.
            cmbAccounts.EditValue = AccountId
            If CheckDateDurationstart <> "" Or CheckDateDurationEnd <> "" Then
                ' Setting index 6 raises SelectedIndexChanged, which shows the custom pickers and
                ' clears the grid. The PerformClick at the end of Load fills the grid afterwards.
                cmbCheckDatePeriod.SelectedIndex = 6   '6=Custom
                PersianDatePickerCheckDateFrom.PersianText.Text = CheckDateDurationstart
                PersianDatePickerCheckDateTo.PersianText.Text = CheckDateDurationEnd
            End If
            If RecDateDurationstart <> "" Or RecDateDurationEnd <> "" Then
                cmbRecDatePeriod.SelectedIndex = 6   '6=Custom
                PersianDatePickerRecDateFrom.PersianText.Text = RecDateDurationstart
                PersianDatePickerRecDateTo.PersianText.Text = RecDateDurationEnd
            End If
            If RecAmountDateDurationstart <> "" Or RecAmountDateDurationEnd <> "" Then
                cmbRecAmountDatePeriod.SelectedIndex = 6   '6=Custom
                PersianDatePickerRecAmountDateFrom.PersianText.Text = RecAmountDateDurationstart
                PersianDatePickerRecAmountDateTo.PersianText.Text = RecAmountDateDurationEnd
            End If
            tsWithNotReceived.IsOn = WithNotReceived
            tsShowUsedInCosts.IsOn = ShowUsedInCosts
            ' Fills the grid for the first time, through btnList_Click and ShowReceivedCheques.
            btnList.PerformClick()
        Catch ex As Exception
            ' Any failure during setup shows one error box, and the form stays open with whatever
            ' was loaded so far.
            XtraMessageBox.Show(String.Format(LoadString(1811), ", ", ex.Message), LoadString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Builds three date ranges from the period combos, loads matching cheques, changes the
    ''' in-memory table and binds it to the grid. The three Select blocks must keep the same index
    ''' mapping as btnPrintList_Click so the printed criteria match the listed rows.
    ''' </summary>
    Private Sub ShowReceivedCheques()
        Try
            Dim CheckDurationstart As String = ""
            Dim CheckDurationEnd As String = ""
            Dim RecDurationstart As String = ""
            Dim RecDurationEnd As String = ""
            Dim RecAmountDurationstart As String = ""
            Dim RecAmountDurationEnd As String = ""
            ' One timestamp is captured so all three ranges share the same "now", even if the
            ' clock ticks past midnight during the method.
            Dim ThisTime As Date = Now
            Select Case cmbCheckDatePeriod.SelectedIndex
                ' Index 0 sends today's date as both bounds. GetReceivedChequesWithRecMoneys
                ' decides how that pair is applied.
                Case 0  'All
                    CheckDurationstart = PersianTools.GetPersianDate(ThisTime)
                    CheckDurationEnd = PersianTools.GetPersianDate(ThisTime)
                ' For example, with today as the Gregorian date 2024-03-20, index 1 gives Persian
                ' dates for 2024-03-13 and 2024-03-20. Index 5 uses AddMonths(-12) rather than
                ' AddYears, which gives the same day one year back.
                Case 1  'Last 7 Days
                    CheckDurationstart = PersianTools.GetPersianDate(ThisTime.AddDays(-7))
                    CheckDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 2  'Last 1 Month
                    CheckDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-1))
                    CheckDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 3  'Last 3 Month
                    CheckDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-3))
                    CheckDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 4  'Last 6 Month
                    CheckDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-6))
                    CheckDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 5  'Last 1 Year
                    CheckDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-12))
                    CheckDurationEnd = PersianTools.GetPersianDate(ThisTime)
                ' Custom uses the picker text as typed. An index outside 0–6 leaves both bounds as
                ' empty strings.
                Case 6  'Custom
                    CheckDurationstart = PersianDatePickerCheckDateFrom.PersianText.Text
                    CheckDurationEnd = PersianDatePickerCheckDateTo.PersianText.Text
            End Select
            Select Case cmbRecDatePeriod.SelectedIndex
                Case 0  'All
                    RecDurationstart = PersianTools.GetPersianDate(ThisTime)
                    RecDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 1  'Last 7 Days
                    RecDurationstart = PersianTools.GetPersianDate(ThisTime.AddDays(-7))
                    RecDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 2  'Last 1 Month
                    RecDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-1))
                    RecDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 3  'Last 3 Month
                    RecDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-3))
                    RecDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 4  'Last 6 Month
                    RecDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-6))
                    RecDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 5  'Last 1 Year
                    RecDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-12))
                    RecDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 6  'Custom
                    RecDurationstart = PersianDatePickerRecDateFrom.PersianText.Text
                    RecDurationEnd = PersianDatePickerRecDateTo.PersianText.Text
            End Select
            Select Case cmbRecAmountDatePeriod.SelectedIndex
                Case 0  'All
                    RecAmountDurationstart = PersianTools.GetPersianDate(ThisTime)
                    RecAmountDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 1  'Last 7 Days
                    RecAmountDurationstart = PersianTools.GetPersianDate(ThisTime.AddDays(-7))
                    RecAmountDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 2  'Last 1 Month
                    RecAmountDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-1))
                    RecAmountDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 3  'Last 3 Month
                    RecAmountDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-3))
                    RecAmountDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 4  'Last 6 Month
                    RecAmountDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-6))
                    RecAmountDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 5  'Last 1 Year
                    RecAmountDurationstart = PersianTools.GetPersianDate(ThisTime.AddMonths(-12))
                    RecAmountDurationEnd = PersianTools.GetPersianDate(ThisTime)
                Case 6  'Custom
                    RecAmountDurationstart = PersianDatePickerRecAmountDateFrom.PersianText.Text
                    RecAmountDurationEnd = PersianDatePickerRecAmountDateTo.PersianText.Text
            End Select
            ' CInt on the account EditValue means a missing selection fails here, and the Catch
            ' block below reports it.
            Dim objReceivedCheques As DataTable = ReceivedCheques.GetReceivedChequesWithRecMoneys(CheckDurationstart, CheckDurationEnd, RecDurationstart, RecDurationEnd, RecAmountDurationstart, RecAmountDurationEnd, tsWithNotReceived.IsOn, tsWithCanceled.IsOn, m_objApplicationInfo.ConnectionString, CInt(cmbAccounts.EditValue))

            'ترکیب سازندگان نام ها  به جای نام های شخصیت های حقوقی
            Dim CheckOwner As String = ""
            ' All persons are loaded once and then filtered per cheque row in memory, which avoids
            ' one database query per cheque.
            Dim objPersons As DataTable = PersonUnit.GetPersonsWithUnits(True, "txtChequeOwner", m_objApplicationInfo.ConnectionString, 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False, 0, False)
            For i As Integer = 0 To objReceivedCheques.Rows.Count - 1
                ' Rows without a payer keep their PayerName unchanged.
                If Not IsDBNull(objReceivedCheques.Rows(i)("PayerID")) Then
                    ' The filter is rebuilt on every loop pass. ToTable copies only the rows that
                    ' match the current filter.
                    objPersons.DefaultView.RowFilter = "PersonID=" & objReceivedCheques.Rows(i)("PayerID")
                    Dim objFilteredPersons As DataTable = objPersons.DefaultView.ToTable
                    ' Only an exact single match is used. Zero or several matches leave PayerName
                    ' as the query returned it.
                    If objFilteredPersons.Rows.Count = 1 Then
                        Dim LegalCompanyName As String = objFilteredPersons.Rows(0)("ChequeOwner")
                        Dim LegalPersonName As String = objFilteredPersons.Rows(0)("FamilyName")
                        ' CheckOwner is reset for each row, so text from an earlier payer never
                        ' carries over.
                        CheckOwner = ""
                        ' An asterisk in the stored name becomes a line break. For example,
                        ' ChequeOwner "Co*Branch" becomes "از Co" followed by a new line and
                        ' "Branch".
                        If LegalCompanyName.Length > 0 Then CheckOwner = "از " & LegalCompanyName.Replace("*", vbNewLine)
                        If LegalPersonName.Length > 0 Then
                            If CheckOwner.Length > 0 Then CheckOwner &= ", "
                            ' For example, with company "Co" and family "Fam", CheckOwner is "از
                            ' Co, (Fam" and PayerName "Ali" becomes "Ali  (از Co, (Fam)". If both
                            ' names are empty, "  ()" is appended.
                            CheckOwner &= "(" & LegalPersonName.Replace("*", vbNewLine)
                        End If
                        objReceivedCheques.Rows(i)("PayerName") &= "  (" & CheckOwner & ")"
                    End If
                End If
            Next
            'Add Expenses Payment History to Data Table.....
            Dim objCol As DataColumn = objReceivedCheques.Columns.Add("UsedInExp")
            Dim PayExpenseList As String = ""
            ' Expense payment history is loaded once and filtered per cheque in memory.
            Dim objAllPayExpenseHistory As DataTable = CostsAndPayments.GetExpensePaymentHistoryWithAssosiatedMoneySource(m_objApplicationInfo.ConnectionString, 0, 0)
            ' The loop runs backwards because RemoveAt shifts later rows down. Going from the end
            ' keeps every index not yet visited valid.
            For i As Integer = objReceivedCheques.Rows.Count - 1 To 0 Step -1
                If IsDBNull(objReceivedCheques.Rows(i)("RecMoneyID")) = False Then
                    ' Only history rows marked as expenses whose source is this cheque's receipt
                    ' count as "used in expenses". Cheques without a receipt are never checked or
                    ' removed.
                    objAllPayExpenseHistory.DefaultView.RowFilter = "IsExpense = 1 AND SourceID = " & objReceivedCheques.Rows(i)("RecMoneyID")
                    Dim objGetPayExpenseHistory As DataTable = objAllPayExpenseHistory.DefaultView.ToTable
                    If objGetPayExpenseHistory.Rows.Count > 0 Then
                        ' With the toggle off, cheques whose receipt funded any expense are
                        ' dropped from the listing entirely.
                        If Not tsShowUsedInCosts.IsOn Then
                            objReceivedCheques.Rows.RemoveAt(i)
                        Else
                            PayExpenseList = ""
                            For ic As Integer = 0 To objGetPayExpenseHistory.Rows.Count - 1
                                ' Titles are joined with line breaks. For example, two payments
                                ' titled "Rent" and "Fuel" give "Rent" and "Fuel" on separate
                                ' lines.
                                If PayExpenseList.Length > 0 Then PayExpenseList &= vbNewLine
                                PayExpenseList &= objGetPayExpenseHistory.Rows(ic)("CostTitle")
                            Next
                            ' The amount is appended only when there is exactly one payment. For
                            ' example, one "Rent" payment of 5000 gives "Rent, به مبلغ 5000".
                            If objGetPayExpenseHistory.Rows.Count = 1 Then PayExpenseList &= ", به مبلغ " & objGetPayExpenseHistory.Rows(0)("Amount")
                            objReceivedCheques.Rows(i)("UsedInExp") = PayExpenseList
                        End If
                    End If
                End If
            Next

            ' The focused row handle is saved before rebinding and restored afterwards. It is a
            ' position, so if the new rows differ, the same position may now hold a different
            ' cheque.
            Dim currentRow As Integer = GridViewReceivedCheques.FocusedRowHandle
            grdReceivedCheques.DataSource = objReceivedCheques
            ' Marks the added column values and name changes as the table's original state, so the
            ' bound table holds no pending changes.
            objReceivedCheques.AcceptChanges()
            ' Columns are resized after binding so the multi-line payer and expense text fits.
            GridViewReceivedCheques.BestFitColumns()
            GridViewReceivedCheques.FocusedRowHandle = currentRow
        Catch ex As Exception
            ' A failed listing leaves the previous grid contents, or an empty grid if ResetGrid
            ' ran, and shows the message.
            XtraMessageBox.Show(String.Format(LoadString(1811), ", ", ex.Message), LoadString(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub GridViewReceivedCheques_RowUpdated(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewReceivedCheques.RowUpdated
        isEdited = True
    End Sub
    ''' <summary>
    ''' Checks all four required columns without stopping at the first failure, so every empty
    ''' column gets its own error mark in one pass.
    ''' </summary>
    Private Sub GridViewReceivedCheques_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewReceivedCheques.ValidateRow
        If IsDBNull(GridViewReceivedCheques.GetRowCellValue(e.RowHandle, colBank)) Then
            e.Valid = False
            GridViewReceivedCheques.SetColumnError(colBank, "باید نام بانک مشخص شده باشد.")
        End If
        If IsDBNull(GridViewReceivedCheques.GetRowCellValue(e.RowHandle, colChequeNumber)) Then
            e.Valid = False
            GridViewReceivedCheques.SetColumnError(colChequeNumber, "باید شماره چک درج شده باشد.")
        End If
        If IsDBNull(GridViewReceivedCheques.GetRowCellValue(e.RowHandle, colBranch)) Then
            e.Valid = False
            GridViewReceivedCheques.SetColumnError(colBranch, "باید شعبه بانک ثبت شده باشد.")
        End If
        If IsDBNull(GridViewReceivedCheques.GetRowCellValue(e.RowHandle, colOwner)) Then
            e.Valid = False
            GridViewReceivedCheques.SetColumnError(colOwner, "باید نام سازنده چک ثبت شده باشد.")
        End If
    End Sub
    Private Sub GridViewReceivedCheques_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridViewReceivedCheques.ValidatingEditor
        ' Any non-null value with text passes immediately. Only empty or null values reach the
        ' column check.
        If IsDBNull(e.Value) = False Then
            If e.Value.ToString().Length > 0 Then Return
        End If
        ' Matching is by the column's Name string, so renaming one of these columns silently
        ' removes its check. Other columns accept empty values.
        Select Case GridViewReceivedCheques.FocusedColumn.Name
            Case "colBank"
                e.Valid = False
                e.ErrorText = "باید نام بانک مشخص شده باشد."
                Exit Select
            Case "colChequeNumber"
                e.Valid = False
                e.ErrorText = "باید شماره چک درج شده باشد."
                Exit Select
            Case "colBranch"
                e.Valid = False
                e.ErrorText = "باید شعبه بانک ثبت شده باشد."
                Exit Select
            Case "colOwner"
                e.Valid = False
                e.ErrorText = "باید نام سازنده چک ثبت شده باشد."
                Exit Select
        End Select
    End Sub
    ''' <summary>
    ''' Returns the focused cheque. Checks run in order: a selection exists, a receipt exists, the
    ''' cheque is not already returned, and its receipt is not yet counted in a bank withdrawal.
    ''' Only then is the user asked to confirm.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        If GridViewReceivedCheques.SelectedRowsCount < 1 Then
            Dim r As DialogResult = XtraMessageBox.Show(LoadString(147459), LoadString(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Else
            ' Without a receipt id there is nothing for the return dialog to act on, because it is
            ' keyed by RecId below.
            If IsDBNull(GridViewReceivedCheques.GetFocusedRowCellValue(colRecMoneyID)) Then
                XtraMessageBox.Show("برای این چک رسید صادر نشده است.", LoadString(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' AndAlso keeps the late-bound comparison with True from ever seeing DBNull.
            If Not IsDBNull(GridViewReceivedCheques.GetFocusedRowCellValue(colIsCancel)) AndAlso GridViewReceivedCheques.GetFocusedRowCellValue(colIsCancel) = True Then
                XtraMessageBox.Show("چک برگشت خورده است.", LoadString(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' A non-empty cash-received date blocks the return. A DBNull or empty value lets it
            ' continue.
            If IsDBNull(GridViewReceivedCheques.GetFocusedRowCellValue(colRecAmountDate)) = False Then
                If GridViewReceivedCheques.GetFocusedRowCellValue(colRecAmountDate).ToString <> "" Then
                    XtraMessageBox.Show("رسید قبلاً در زمان برداشت موجودی بانک لحاظ شده است و نمی تواند برگشت داده شود.", LoadString(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If
            ' The default is the third button, Cancel, so pressing Enter cancels. Only an explicit
            ' Yes continues.
            Dim res As DialogResult = XtraMessageBox.Show("آیا مطمئن به برگشت چک هستید؟", LoadString(35888), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            If res <> DialogResult.Yes Then
                Exit Sub
            End If
            Dim LocalRecMoneyID As Integer = CInt(GridViewReceivedCheques.GetFocusedRowCellValue(colRecMoneyID))
            ' If the receipt has paid an expense, the user is warned and may still continue by
            ' answering Yes.
            If ReceivedMoneys.UsedInExpensePayment(LocalRecMoneyID, m_objApplicationInfo.ConnectionString) Then
                Dim res1 As DialogResult = XtraMessageBox.Show("مبلغ این چک در پرداختی از برداشت پول یک یا چند هزینه استفاده شده است برای برگشت چک ابتدا باید پرداخت این هزینه حذف شود .آیا مایل به عبور از این مرحله هستید؟", LoadString(35888), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If res1 <> DialogResult.Yes Then
                    Exit Sub
                End If
            End If
            Try
                ' The shared pay/return dialog runs in return mode here, keyed by receipt id with
                ' Vosool False. btnSetChequePayDate uses the same dialog keyed by ChequeID
                ' instead.
                Dim objoptReceivedChequesSetChequePayReturnDate As New optReceivedChequesSetChequePayReturnDate
                objoptReceivedChequesSetChequePayReturnDate.RecId = LocalRecMoneyID
                objoptReceivedChequesSetChequePayReturnDate.Vosool = False
                If objoptReceivedChequesSetChequePayReturnDate.ShowDialog() = DialogResult.OK Then
                    ' The list is refreshed before the information message, so the grid already
                    ' shows the returned state when the message appears.
                    ShowReceivedCheques()
                    Dim r As DialogResult = XtraMessageBox.Show("چک برگشت داده شد فقط پس از ایجاد رسید تأیید وصول مبلغ چک درآمد محسوب خواهد شد.", LoadString(32396), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                End If
            Catch ex As Exception
                ' A lock conflict is recognised only by this exact message text. Any other error
                ' shows its raw message.
                If ex.Message = "Records Are Locked By Another User" Then
                    Dim r As DialogResult = XtraMessageBox.Show("این رسید در لحظه توسط کاربر دیگری اصلاح یا حذف می گردد،لذا شما نمی توانید رسید را اصلاح یا حذف نمائید.", LoadString(14553), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Else
                    XtraMessageBox.Show(ex.Message, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End If
            End Try

        End If
    End Sub
    ''' <summary>
    ''' Opens the pay-date dialog for the focused cheque. The cheque's returned flag must be set,
    ''' and must be False.
    ''' </summary>
    Private Sub btnSetChequePayDate_Click(sender As System.Object, e As System.EventArgs) Handles btnSetChequePayDate.Click
        If GridViewReceivedCheques.SelectedRowsCount < 1 Then
            Dim r As DialogResult = XtraMessageBox.Show(LoadString(147931), LoadString(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Else
            ' A DBNull returned flag is rejected before the comparison, because comparing DBNull
            ' with True would fail.
            If IsDBNull(GridViewReceivedCheques.GetFocusedRowCellValue(colIsCancel)) Then
                XtraMessageBox.Show("باید تعیین کنید که این چک برگشت خورده است یا خیر.", LoadString(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If GridViewReceivedCheques.GetFocusedRowCellValue(colIsCancel) = True Then
                XtraMessageBox.Show("چک برگشت خورده است.", LoadString(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' The dialog is keyed by ChequeID, so, unlike the return path, no receipt is required.
            Dim LocalChequeID As Integer = CInt(GridViewReceivedCheques.GetFocusedRowCellValue(colChequeID))
            Dim objoptReceivedChequesSetChequePayReturnDate As New optReceivedChequesSetChequePayReturnDate
            objoptReceivedChequesSetChequePayReturnDate.ChequeID = LocalChequeID
            If objoptReceivedChequesSetChequePayReturnDate.ShowDialog() = DialogResult.OK Then
                ShowReceivedCheques()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the cheque editor for the focused row and refreshes the listing only when it returns
    ''' OK.
    ''' </summary>
    Private Sub btnEdit_Click(sender As System.Object, e As System.EventArgs) Handles btnEdit.Click
        If GridViewReceivedCheques.SelectedRowsCount < 1 Then
            XtraMessageBox.Show(LoadString(147931), LoadString(32396), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Else
            Dim LocalChequeID As Integer = CInt(GridViewReceivedCheques.GetFocusedRowCellValue(colChequeID))
            Dim objOptReceivedChequeEdit As New optReceivedChequeEdit
            objOptReceivedChequeEdit.ChequeID = LocalChequeID
            If objOptReceivedChequeEdit.ShowDialog() = DialogResult.OK Then
                ShowReceivedCheques()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the window state per user under the current-user registry key. CreateSubKey also
    ''' opens the key if it already exists.
    ''' </summary>
    Private Sub optReceivedCheques_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Using objKey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Dalmerex\Zenrerix")
                objKey.SetValue("optReceivedCheques", "Maximized")
            End Using
        Else
            Using objKey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Dalmerex\Zenrerix")
                ' A normal window is stored as width and height joined by an asterisk. For
                ' example, 1024 by 768 is saved as "1024*768".
                objKey.SetValue("optReceivedCheques", String.Format("{0}*{1}", Me.Width, Me.Height))
            End Using
        End If
    End Sub
    Private Sub tsWithCanceled_Toggled(sender As System.Object, e As System.EventArgs) Handles tsWithCanceled.Toggled
        ' Does nothing during Load, while isEditable is still True. After Load, the choice is
        ' saved for this user and the listing is refreshed.
        If Not isEditable Then
            If tsWithCanceled.IsOn Then
                Settings.SetSettingValue(SettingCategories.optReceivedChequesDetails, VisibleValues.Visible, A.k.UserId, m_objApplicationInfo.ConnectionString)
            Else
                Settings.SetSettingValue(SettingCategories.optReceivedChequesDetails, VisibleValues.Hidden, A.k.UserId, m_objApplicationInfo.ConnectionString)
            End If
            ' The cached settings are reloaded after saving, so later GetAppSettingValue reads see
            ' the new value.
            A.l.LastReadSettings = Settings.GetAllSettingValues(m_objApplicationInfo.ConnectionString)
            ShowReceivedCheques()
        End If
    End Sub
    ''' <summary>
    ''' Builds a text description of the current filters for the printout. Each Select must stay in
    ''' step with the matching block in ShowReceivedCheques.
    ''' </summary>
    Private Sub btnPrintList_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintList.Click
        Dim CriteriaTxt As String = LoadString(195129)
        ' The account is named only when a specific account is chosen. The "all" entry has value
        ' 0.
        If cmbAccounts.EditValue > 0 Then CriteriaTxt &= " شماره حساب: " & cmbAccounts.SelectedItem.ToString()
        Dim ThisTime As Date = Now
        ' Sections are appended one after another with no separator between them.
        Select Case cmbCheckDatePeriod.SelectedIndex
            Case 0  'All
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime)
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 1  'Last 7 Days
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddDays(-7))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 2  'Last 1 Month
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddMonths(-1))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 3  'Last 3 Month
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddMonths(-3))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 4  'Last 6 Month
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddMonths(-6))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 5  'Last 1 Year
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddMonths(-12))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)

            Case 6  'Custom
                CriteriaTxt &= "از تاریخ " & PersianDatePickerCheckDateFrom.PersianText.Text
                CriteriaTxt &= " تا تاریخ " & PersianDatePickerCheckDateTo.PersianText.Text

        End Select
        Select Case cmbRecDatePeriod.SelectedIndex
            Case 0  'All
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime)
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 1  'Last 7 Days
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddDays(-7))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 2  'Last 1 Month
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddMonths(-1))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 3  'Last 3 Month
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddMonths(-3))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 4  'Last 6 Month
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddMonths(-6))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 5  'Last 1 Year
                CriteriaTxt &= "از تاریخ " & PersianTools.GetPersianDate(ThisTime.AddMonths(-12))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)

            Case 6  'Custom
                CriteriaTxt &= "از تاریخ " & PersianDatePickerRecDateFrom.PersianText.Text
                CriteriaTxt &= " تا تاریخ " & PersianDatePickerRecDateTo.PersianText.Text

        End Select
        ' The cash-received section has its own label, so its range can be told apart from the two
        ' plain date ranges.
        Select Case cmbRecAmountDatePeriod.SelectedIndex
            Case 0  'All
                CriteriaTxt &= "از تاریخ دریافت وجه" & PersianTools.GetPersianDate(ThisTime)
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 1  'Last 7 Days
                CriteriaTxt &= "از تاریخ دریافت وجه" & PersianTools.GetPersianDate(ThisTime.AddDays(-7))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 2  'Last 1 Month
                CriteriaTxt &= "از تاریخ دریافت وجه" & PersianTools.GetPersianDate(ThisTime.AddMonths(-1))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 3  'Last 3 Month
                CriteriaTxt &= "از تاریخ دریافت وجه" & PersianTools.GetPersianDate(ThisTime.AddMonths(-3))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 4  'Last 6 Month
                CriteriaTxt &= "از تاریخ دریافت وجه" & PersianTools.GetPersianDate(ThisTime.AddMonths(-6))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)
            Case 5  'Last 1 Year
                CriteriaTxt &= "از تاریخ دریافت وجه" & PersianTools.GetPersianDate(ThisTime.AddMonths(-12))
                CriteriaTxt &= " تا تاریخ " & PersianTools.GetPersianDate(ThisTime)

            Case 6  'Custom
                CriteriaTxt &= "از تاریخ دریافت وجه" & PersianDatePickerRecAmountDateFrom.PersianText.Text
                CriteriaTxt &= " تا تاریخ " & PersianDatePickerRecAmountDateTo.PersianText.Text

        End Select
        ' Prints the grid as it is currently shown, including any auto-filter and the rows already
        ' dropped by the expense toggle.
        PrintControl(grdReceivedCheques, CriteriaTxt, 100, True)
    End Sub
    ''' <summary>
    ''' Unbinding the grid means the rows on screen never disagree with filters that were changed
    ''' after the last listing. The user must press List again.
    ''' </summary>
    Private Sub ResetGrid()
        grdReceivedCheques.DataSource = Nothing
    End Sub
    Private Sub cmbCheckDatePeriod_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbCheckDatePeriod.SelectedIndexChanged
        ' Index 6 (Custom) is the only case that reads the date pickers, so they are shown only
        ' then.
        If cmbCheckDatePeriod.SelectedIndex = 6 Then
            Me.lciCheckDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Me.lciCheckDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            Me.lciCheckDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.lciCheckDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ResetGrid()
    End Sub
    Private Sub cmbRecDatePeriod_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbRecDatePeriod.SelectedIndexChanged
        ' Same rule as the cheque-date combo: the pickers are visible only for Custom.
        If cmbRecDatePeriod.SelectedIndex = 6 Then
            Me.lciRecDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Me.lciRecDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            Me.lciRecDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.lciRecDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ResetGrid()
    End Sub

    Private Sub btnList_Click(sender As System.Object, e As System.EventArgs) Handles btnList.Click
        ShowReceivedCheques()
    End Sub
    Private Sub cmbRecAmountDatePeriod_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbRecAmountDatePeriod.SelectedIndexChanged
        ' Same rule again, for the cash-received date range.
        If cmbRecAmountDatePeriod.SelectedIndex = 6 Then
            Me.lciRecAmountDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Me.lciRecAmountDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            Me.lciRecAmountDateFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Me.lciRecAmountDateTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ResetGrid()
    End Sub

    ''' <summary>
    ''' Each picker change clears the grid for the same reason as the combo changes, even when its
    ''' combo is not set to Custom.
    ''' </summary>
    Private Sub PersianDatePickerCheckDateFrom_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerCheckDateFrom.DateChanged
        ResetGrid()
    End Sub

    Private Sub PersianDatePickerCheckDateTo_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerCheckDateTo.DateChanged
        ResetGrid()
    End Sub

    Private Sub PersianDatePickerRecDateFrom_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerRecDateFrom.DateChanged
        ResetGrid()
    End Sub

    Private Sub PersianDatePickerRecDateTo_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerRecDateTo.DateChanged
        ResetGrid()
    End Sub

    Private Sub PersianDatePickerRecAmountDateTo_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerRecAmountDateTo.DateChanged
        ResetGrid()
    End Sub

    Private Sub PersianDatePickerRecAmountDateFrom_DateChanged(sender As System.Object, e As System.EventArgs) Handles PersianDatePickerRecAmountDateFrom.DateChanged
        ResetGrid()
    End Sub

    Private Sub GridControl1_Click(sender As System.Object, e As System.EventArgs) Handles grdReceivedCheques.Click

    End Sub
End Class
