' A Windows Forms dialog for recording prepayments against accounts and for listing, editing,
' deleting and printing existing ones in a grid. Load fills two account lists, prepares the person
' selector and pay-kind radio group, then clears the PayRecordsLoadedOnce gate and loads the grid.
' Insert validates the entry, checks the selected cheque's remaining budget, saves through
' PrePayments.Insert, then reloads the grid and clears the entry fields. Edit and delete act on
' the Id of the focused grid row and reload the grid when they succeed. Closing stores the window
' state or size under the current user's registry key.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.Win32
Imports Zenrerix.Core.Access

Public Class optPrePayments


#Region "NewPayment"

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

#Region "PrePayment"
    ''' <summary>
    ''' Starts True so LoadPrePaymentsGrid does nothing until optPrePayments_Load sets it False at
    ''' its end; toggle events raised while the form is being set up therefore do not query the
    ''' database.
    ''' </summary>
    Dim PayRecordsLoadedOnce As Boolean = True

    ''' <summary>
    ''' Rebinds the grid to a fresh DataTable each call, passing the toggle state as the filter,
    ''' then refits column widths to the new contents.
    ''' </summary>
    Private Sub LoadPrePaymentsGrid()
        If PayRecordsLoadedOnce = False Then
            Dim dt As DataTable = PrePayments.List(Me.tsShowOnlyNotRefunded.IsOn, General.Database.ConnectionString, 0)
            grdPrePayments.DataSource = dt
            grdviewPrePayments.BestFitColumns()
        End If
    End Sub


    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Dim PersianDateRange = My.Resources.rptPersianDateRange
        A.l.ShowPrintPreview(grdPrePayments, PersianDateRange, 100, False)
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As System.EventArgs) Handles btnDelete.Click
        If IsNothing(Me.grdviewPrePayments.GetFocusedRow) = False Then
            ' The default button is Cancel, so pressing Enter does not delete; only Yes proceeds,
            ' while No and Cancel both leave the record alone.
            Dim dlgResult As DialogResult = XtraMessageBox.Show(My.Resources.btnDeleteConfirmation_Text, My.Resources.msgAskFromUser, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            If dlgResult = Windows.Forms.DialogResult.Yes Then
                Try
                    Dim intid As Integer
                    ' The Id cell value is implicitly converted to Integer, which throws into the
                    ' Catch below if the cell is empty.
                    intid = Me.grdviewPrePayments.GetFocusedRowCellValue(colId)
                    PrePayments.Delete(intid, CurrentUser.UserID, General.Database.ConnectionString)
                    Me.lblMessage.Text = My.Resources.msgDeleteSuccessfull
                    Me.FlyoutPanel1.ShowPopup()
                    LoadPrePaymentsGrid()
                Catch ex As Exception
                    ' The locked-ledger case is recognised only by an exact match of the exception
                    ' message with the resource text; any other message is shown inside the
                    ' generic error format.
                    If ex.Message = My.Resources.msgLedgerIsLocked Then
                        XtraMessageBox.Show(My.Resources.msgLedgerIsLocked, My.Resources.MessageCaption_Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Else
                        XtraMessageBox.Show(String.Format(My.Resources.msgCustomError, My.Resources.msgLoadingDataError, ex.Message), My.Resources.msgLoadingDataError_caption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the Plus button opens the add-cheque dialog, seeded with the selected account; on OK
    ''' the list is reloaded before the new cheque ID is selected so the lookup has a matching row
    ''' to show.
    ''' </summary>
    Private Sub SearchLookUpEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchLookUpEditCheques.ButtonClick
        If e.Button.Kind = ButtonPredefines.Plus Then
            Dim frm As New optIssuedChequesAdd
            frm.AccountID = cmbAccount.EditValue
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                LoadCheques()
                Me.SearchLookUpEditCheques.EditValue = frm.ChqueID
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the cheque lookup with the issued cheques of the account currently in cmbAccount;
    ''' called after an account change and after a new cheque is added.
    ''' </summary>
    Sub LoadCheques()
        Dim dt = Zenrerix.Core.Access.IssuedCheques.LoadIssuedCheques(General.Database.ConnectionString, cmbAccount.EditValue, 0, True, "", "", "", "", "", "", True, False)
        SearchLookUpEditCheques.Properties.DataSource = dt
    End Sub

    ''' <summary>
    ''' Cash, bank transfer and cash deposit use a reference number and no cheque; cheque does the
    ''' opposite, but its lookup is enabled only once an account is chosen, otherwise
    ''' cmbAccount_SelectedIndexChanged enables it later.
    ''' </summary>
    Private Sub rdrgrpPayKind_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles rdrgrpPayKind.SelectedIndexChanged
        Select Case rdrgrpPayKind.SelectedIndex
            Case 0 'CASH
                lciCheques.Enabled = False
                lciRefNo.Enabled = True
            Case 1 'Bank Transfer
                lciCheques.Enabled = False
                lciRefNo.Enabled = True
            Case 2 'Cheque
                If cmbAccount.SelectedIndex > -1 Then
                    lciCheques.Enabled = True
                End If
                lciRefNo.Enabled = False
            Case 3 'Cash Deposit
                lciCheques.Enabled = False
                lciRefNo.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Opens the edit dialog for the focused row and reloads the grid only when it returns OK;
    ''' conversion or dialog errors are reported instead of propagating.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As System.EventArgs) Handles btnEdit.Click
        If IsNothing(Me.grdviewPrePayments.GetFocusedRow) = False Then
            Try
                Dim intId As Integer
                intId = Me.grdviewPrePayments.GetFocusedRowCellValue(colId)
                Dim frm As New optPrePaymentEdit
                frm.PrePaymentId = intId
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    LoadPrePaymentsGrid()
                End If
            Catch ex As Exception
                XtraMessageBox.Show(String.Format(My.Resources.msgCustomError, My.Resources.msgLoadingDataError, ex.Message), My.Resources.msgLoadingDataError_caption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order: validation provider, required fields, reference number, cheque budget,
    ''' then user confirmation; each failure shows a message and stops.
    ''' </summary>
    Private Sub btnInsert_Click(sender As Object, e As System.EventArgs) Handles btnInsert.Click
        If Me.DxValidationProvider1.Validate Then
            ' An empty amount is forced to zero so the amount check below rejects it rather than
            ' failing on a missing value.
            If Me.CalcEditAmount.Text = "" Then
                Me.CalcEditAmount.Value = 0
            End If
            ' Rejects when no person is chosen (EditValue 0), the amount is zero or negative, or
            ' no account is selected; for example an amount of 0 or -5 is refused.
            If Me.PersonSelector1.EditValue = 0 Or Me.CalcEditAmount.Value <= 0 Or Me.cmbAccount.SelectedIndex < 0 Then
                XtraMessageBox.Show(My.Resources.msgControlNotes_PrePayment, My.Resources.msgNotesFromProgramm, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            Dim ShowFinalTax As String = A.l.SettingValue(General.CKeyShowFinalTax, "")
            ' When this setting holds the compared value, bank transfer (index 1) and cash deposit
            ' (index 3) require a reference number; other pay kinds skip the check.
            If ShowFinalTax = A.i.hh(14471) Then
                If rdrgrpPayKind.SelectedIndex = 1 Or rdrgrpPayKind.SelectedIndex = 3 Then
                    If Me.txtRefNo.Text = "" Then
                        XtraMessageBox.Show(My.Resources.txtRefNoEditValueErr_Text, My.Resources.msgNotesFromProgramm, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If
                End If
            End If


            ' Runs whenever the lookup holds a value, regardless of pay kind. Example: cheque
            ' amount 1000 with related costs 700 leaves 300, so 400 passes the first check but
            ' fails the second.
            If Not IsNothing(Me.SearchLookUpEditCheques.EditValue) Then
                Dim mfdIssuedChequeAmount As Double = Zenrerix.Core.Access.IssuedCheques.GetIssuedCheque(CInt(Me.SearchLookUpEditCheques.EditValue), General.Database.ConnectionString).Amount.Value
                If mfdIssuedChequeAmount < CalcEditAmount.EditValue Then
                    XtraMessageBox.Show(My.Resources.msgChequeAmountMaxError, My.Resources.msgNotesFromProgramm, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim mfdTotalAmountOfRelatedCosts = Zenrerix.Core.Access.IssuedCheques.GetAmountOfRelatedCosts(CInt(Me.SearchLookUpEditCheques.EditValue), General.Database.ConnectionString)
                Dim mfdRemainningAmountOfIssuedChequeForPayments = mfdIssuedChequeAmount - mfdTotalAmountOfRelatedCosts
                If mfdRemainningAmountOfIssuedChequeForPayments < Me.CalcEditAmount.EditValue Then
                    XtraMessageBox.Show(My.Resources.msgChequeBudgetMaxError, My.Resources.msgNotesFromProgramm, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If

            Dim item As ImageComboBoxItem = Me.cmbAccount.SelectedItem
            Dim dlgResult As DialogResult = XtraMessageBox.Show(My.Resources.msgAskInsertPrePayment, My.Resources.msgAskFromUser, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            If dlgResult = Windows.Forms.DialogResult.Yes Then
                Try
                    Dim prePayment As New Zenrerix.Core.Access.PrePayment
                    prePayment.Amount = Me.CalcEditAmount.EditValue
                    prePayment.Description = Me.MemoExEditDesc.Text
                    prePayment.PaymentDate = Me.PersianDatePickerPaymentDate.PersianText.Text
                    prePayment.PersonID = Me.PersonSelector1.EditValue
                    prePayment.AccountId = CInt(Me.cmbAccount.EditValue)
                    prePayment.PayKind = Me.rdrgrpPayKind.EditValue
                    Dim intChequeId As Integer = 0
                    ' The cheque is attached only when its layout item is enabled, i.e. for the
                    ' cheque pay kind with an account chosen; otherwise ChequeId keeps its
                    ' default.
                    If Not IsNothing(Me.SearchLookUpEditCheques.EditValue) And lciCheques.Enabled = True Then
                        prePayment.ChequeId = Me.SearchLookUpEditCheques.EditValue
                    End If
                    prePayment.RefNumber = Me.txtRefNo.Text
                    prePayment.CreatorID = CurrentUser.UserID
                    ' Wage is set only for a positive value; otherwise the PrePayment's default is
                    ' kept.
                    If Me.CalcEditKarmozd.Value > 0 Then
                        prePayment.WageAmount = CDbl(Me.CalcEditKarmozd.Value)
                    End If
                    PrePayments.Insert(prePayment, CurrentUser.UserID, General.Database.ConnectionString)
                    LoadPrePaymentsGrid()
                    ' After a successful insert the pane switches to page index 1 and a flyout
                    ' confirms the save.
                    TabPane1.SelectedPageIndex = 1
                    Me.lblMessage.Text = My.Resources.msgInsertSuccessfull
                    Me.FlyoutPanel1.ShowPopup()
                    ' Entry fields are reset for the next entry; setting the account to Nothing
                    ' leaves the cheque list untouched because cmbAccount_SelectedIndexChanged
                    ' skips null values.
                    Me.PersonSelector1.EditValue = 0
                    Me.CalcEditAmount.EditValue = 0
                    Me.cmbAccount.EditValue = Nothing
                    Me.SearchLookUpEditCheques.EditValue = Nothing
                    Me.txtRefNo.Text = ""
                    Me.MemoExEditDesc.Text = ""
                Catch ex As Exception
                    XtraMessageBox.Show(String.Format(My.Resources.msgCustomError, My.Resources.msgLoadingDataError, ex.Message), My.Resources.msgLoadingDataError_caption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End Try
                ' Runs after both success and failure, so the amount text is always cleared once
                ' the user confirms.
                Me.CalcEditAmount.Text = ""
            End If
        Else
            ' A failed validation provider shows the same notes message as the required-field
            ' check.
            XtraMessageBox.Show(My.Resources.msgControlNotes_PrePayment, My.Resources.msgNotesFromProgramm, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub
    
    ''' <summary>
    ''' Any non-null account reloads its cheques, but the cheque lookup is enabled only when the pay
    ''' kind is cheque (index 2).
    ''' </summary>
    Private Sub cmbAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAccount.SelectedIndexChanged
        If Not IsNothing(cmbAccount.EditValue) Then
            If Me.rdrgrpPayKind.SelectedIndex = 2 Then
                lciCheques.Enabled = True
            End If
            LoadCheques()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Re-queries the grid with the new filter state; ignored until the form has loaded.
    ''' </summary>
    Private Sub tsShowOnlyNotRefunded_Toggled(sender As Object, e As EventArgs) Handles tsShowOnlyNotRefunded.Toggled

        LoadPrePaymentsGrid()
    End Sub

    ''' <summary>
    ''' Opens or creates the subkey named by the resource and stores under the value
    ''' "optPrePayments" either the maximized marker or the size formatted from Width and Height.
    ''' </summary>
    Private Sub optPrePayments_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Using regkey As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Resources.RegKeyFileName)
                regkey.SetValue("optPrePayments", My.Resources.taxVarizBankiKey_Maximized)
            End Using
        Else
            Using regkey As RegistryKey = Registry.CurrentUser.CreateSubKey(My.Resources.RegKeyFileName)
                regkey.SetValue("optPrePayments", String.Format(My.Resources.RegKeySizeFormatString, Me.Width, Me.Height))
            End Using
        End If


    End Sub

    Private Sub optPrePayments_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try


            Dim items As List(Of Account)
            Dim item As ImageComboBoxItem
            ' The list fetched with True fills the entry combo; the one fetched with False fills
            ' the grid's repository combo so account Ids in the grid display as names.
            items = Accounts.GetAccounts(General.Database.ConnectionString, True)
            For i As Integer = 0 To items.Count - 1
                item = New ImageComboBoxItem
                item.Description = items(i).Name
                item.Value = items(i).Id
                cmbAccount.Properties.Items.Add(item)
            Next

            items = Accounts.GetAccounts(General.Database.ConnectionString, False)
            For i As Integer = 0 To items.Count - 1
                item = New ImageComboBoxItem
                item.Description = items(i).Name
                item.Value = items(i).Id
                Me.RepositoryItemImageComboBoxAccounts.Items.Add(item)
            Next


            Me.PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False)
            ' Defaults to bank transfer; setting the index raises
            ' rdrgrpPayKind_SelectedIndexChanged, which sets the enabled state of the cheque and
            ' reference fields.
            Me.rdrgrpPayKind.SelectedIndex = 1

            ' The default passed is the same value compared against, so an unset setting also
            ' disables the wage field.
            Dim strFeatureShowTax As String = A.l.SettingValue(General.CKeyShowKarmozd, A.i.hh(14568))
            If strFeatureShowTax = A.i.hh(14568) Then
                Me.lciKarmozd.Enabled = False
            End If

            ' Clearing the gate here makes this the first call that actually loads the grid.
            PayRecordsLoadedOnce = False
            LoadPrePaymentsGrid()
        Catch ex As Exception
            ' Any load failure is reported and the form stays open with whatever was filled before
            ' the error.
            Dim dlgResult As DialogResult = XtraMessageBox.Show(String.Format(My.Resources.msgCustomError, My.Resources.msgLoadingDataError, ex.Message), My.Resources.msgLoadingDataError_caption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
