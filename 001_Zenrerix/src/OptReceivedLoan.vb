' Lists received loans in a grid and records new ones from an entry form, using the ReceivedLoans
' access calls with MyDBLayer.ConnectionString. On Load the account combos and the person selector
' are filled and the pay kind is set. FirstOpen is cleared only after that, and only then does
' LoadData fill the grid. LoadData does nothing while FirstOpen is True, so toggle and selection
' events raised during startup don't query early. Insert, delete, edit and the not-refunded toggle
' each end by calling LoadData to refresh the grid. The pay-kind radio group and the account combo
' together decide whether the cheque group is shown, and the window size or maximized state is
' written to the registry on closing.
Imports Zenrerix.DALAccess
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core
Imports Zenrerix.Core.Enums
Imports Microsoft.Win32
Public Class optReceivedLoan
    ''' <summary>
    ''' Keeps LoadData from running until the Load handler has set up the controls; it is set False
    ''' once, just before the first grid load.
    ''' </summary>
    Private FirstOpen As Boolean = True

    'This function close the current form when close button clicked
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Refills the grid from the ReceivedLoans list, passing the toggle's state as the filter flag,
    ''' then fits the columns to the new data; during startup it returns at once.
    ''' </summary>
    Private Sub LoadData()
        If FirstOpen Then
            Exit Sub
        End If
        Dim Tbl1 As DataTable = Zenrerix.Core.Access.ReceivedLoans.List(tsShowOnlyNotRefunded.IsOn, MyDBLayer.ConnectionString)
        grdReceivedLoans.DataSource = Tbl1
        grdviewReceivedLoans.BestFitColumns()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(grdReceivedLoans, "ليست وام های دریافتی", 100, False)
    End Sub

    ''' <summary>
    ''' Deletes the focused row's loan only after a Yes answer; No, Cancel (the default button) or
    ''' no focused row leave the data and grid unchanged.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        If Not IsNothing(grdviewReceivedLoans.GetFocusedRow()) Then
            If XtraMessageBox.Show("آیا از حذف این سطر اطمینان دارید؟", "سوال", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                Try
                    ' The colId cell value is converted to Integer implicitly, and the Delete call
                    ' also receives the logged-on user id.
                    Dim loanId As Integer = grdviewReceivedLoans.GetFocusedRowCellValue(colId)
                    Zenrerix.Core.Access.ReceivedLoans.Delete(loanId, LoggedOnUserId, MyDBLayer.ConnectionString)
                    lblMessage.Text = "حذف با موفقیت انجام شد."
                    FlyoutPanel1.ShowPopup()
                    LoadData()
                Catch tException As Exception
                    ' A failure whose message is exactly ReferenceInForce gets its own error text,
                    ' and any other exception shows its message after a generic prefix; in both
                    ' cases the grid is not reloaded.
                    If tException.Message = "ReferenceInForce" Then
                        Dim result As DialogResult = XtraMessageBox.Show("این رکورد در بخشهای دیگر استفاده شده و نمی تواند حذف شود", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Else
                        XtraMessageBox.Show(String.Format("{0} : {1}", "خطای سیستم", tException.Message), "اخطار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End If
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Indexes 0, 1 and 3 hide the cheque group and enable the reference number. Index 2 disables
    ''' the reference number and shows the cheque group only if an account is already chosen;
    ''' otherwise cmbAccount_SelectedIndexChanged shows it later.
    ''' </summary>
    Private Sub rdrgrpPayKind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdrgrpPayKind.SelectedIndexChanged
        Select Case rdrgrpPayKind.SelectedIndex
            Case 0
                lcgCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciRefNo.Enabled = True
            Case 1
                lcgCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciRefNo.Enabled = True
            Case 2
                If cmbAccount.SelectedIndex > -1 Then
                    lcgCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                End If
                lciRefNo.Enabled = False
            Case 3
                lcgCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciRefNo.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Opens the edit dialog for the focused loan and reloads the grid only when the dialog returns
    ''' OK; the Using block disposes the dialog either way.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If Not IsNothing(grdviewReceivedLoans.GetFocusedRow()) Then
            Try
                Dim id As Integer = grdviewReceivedLoans.GetFocusedRowCellValue(colId)
                Using LoanEditDialog As New optReceivedLoanEdit
                LoanEditDialog.LoanId = id
                If LoanEditDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    LoadData()
                End If
                End Using
            Catch ex As Exception
                XtraMessageBox.Show(String.Format("{0} : {1}", "خطای سیستم", ex.Message), "اخطار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The validation provider runs first and the checks below run after it, so a form that passes
    ''' validation can still be rejected here.
    ''' </summary>
    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        If DxValidationProvider1.Validate Then
            ' Blank calc edits are set to 0 so the checks below read a number; a blank amount then
            ' fails the greater-than-zero test.
            If CalcEditAmount.Text = "" Then
                CalcEditAmount.Value = 0
            End If
            If CalcEditReturnedAmount.Text = "" Then
                CalcEditReturnedAmount.Value = 0
            End If
            ' Rejects the entry when any of these holds: no person (0), a non-positive amount or
            ' returned amount, or no account. For pay kind 2 it also rejects any empty cheque
            ' field. Or and And don't short-circuit, so every operand is evaluated.
            If PersonSelector1.EditValue = 0 Or CalcEditAmount.Value <= 0 Or CalcEditReturnedAmount.Value <= 0 Or cmbAccount.SelectedIndex < 0 Or (rdrgrpPayKind.SelectedIndex = 2 And (txtChequeNo.Text.Length = 0 Or cmbBankName.Text.Length = 0 Or txtAccountOwner.Text.Length = 0 Or txtBranchName.Text.Length = 0)) Then

                Dim result As DialogResult = XtraMessageBox.Show("لطفأ فیلد ها را کامل کنید یا آنها را با مقدار صحیح پر کنید،سپس مجدداً تلاش بفرمایید.", "اخطار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ' When the RequireRefNumber setting reads True, pay kinds 1 and 3 need a reference
            ' number, while kinds 0 and 2 do not.
            If ReadSetting("RequireRefNumber", "") = "True" Then
                If rdrgrpPayKind.SelectedIndex = 1 Or rdrgrpPayKind.SelectedIndex = 3 Then
                    If txtRefNo.Text = "" Then
                        Dim result As DialogResult = XtraMessageBox.Show("شماره مرجع نمی تواند خالی باشد. لطفا شماره مرجع این تراکنش را را وارد کنید.", "اخطار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Exit Sub
                    End If

                End If
            End If

            Dim account As ImageComboBoxItem = CType(cmbAccount.SelectedItem, ImageComboBoxItem)


            If XtraMessageBox.Show("آیا از ثبت دریافت جدید اطمینان دارید؟", "سوال", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                Try
                    ' PayKind is cast from the radio group's EditValue, not its index. The cheque
                    ' fields are filled only for pay kind 2 and otherwise keep whatever a new
                    ' ReceivedLoan holds.
                    Dim loan As New ReceivedLoan
                    loan.Amount = CDbl(CalcEditAmount.Value)
                    loan.ReturnedAmount = CDbl(CalcEditReturnedAmount.Value)
                    loan.Description = MemoExEditDesc.Text
                    loan.LoanDate = PersianDatePickerLoanDate.PersianText.Text
                    loan.PersonID = PersonSelector1.EditValue
                    loan.AccountId = CInt(cmbAccount.EditValue)
                    loan.PayKind = CType(CInt(rdrgrpPayKind.EditValue), PayMethods)
                    If rdrgrpPayKind.SelectedIndex = 2 Then
                        loan.ChequeNumber = txtChequeNo.Text
                        loan.ChequeBankName = cmbBankName.Text
                        loan.ChequeAccountName = txtAccountOwner.Text
                        loan.ChequeBankBranch = txtBranchName.Text
                        loan.ChequeDate = PersianDatePickerChequeDate.PersianText.Text
                    End If
                    loan.RefNumber = txtRefNo.Text
                    loan.CreatorID = LoggedOnUserId
                    Zenrerix.Core.Access.ReceivedLoans.Insert(loan, LoggedOnUserId, MyDBLayer.ConnectionString)
                    ' After a successful save it reloads the grid, switches TabPane1 to page index
                    ' 1, shows the success flyout and clears the entry fields for the next loan.
                    LoadData()
                    TabPane1.SelectedPageIndex = 1
                    lblMessage.Text = "ثبت دریافت جدید با موفقیت انجام شد."
                    FlyoutPanel1.ShowPopup()
                    PersonSelector1.EditValue = 0
                    CalcEditAmount.EditValue = 0
                    cmbAccount.EditValue = Nothing
                    txtChequeNo.Text = ""
                    cmbBankName.Text = ""
                    txtAccountOwner.Text = ""
                    txtBranchName.Text = ""
                    txtRefNo.Text = ""
                    MemoExEditDesc.Text = ""
                Catch ex As Exception
                    XtraMessageBox.Show(String.Format("{0} : {1}", "خطای سیستم", ex.Message), "اخطار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End Try
                ' Runs after the Try block whether or not the insert succeeded, so the amount text
                ' is always blanked once the user has confirmed.
                CalcEditAmount.Text = ""
            End If
        Else
            Dim result As DialogResult = XtraMessageBox.Show("لطفأ فیلد ها را کامل کنید یا آنها را با مقدار صحیح پر کنید،سپس مجدداً تلاش بفرمایید.", "اخطار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    ''' <summary>
    ''' Shows the cheque group when the account combo gets a value while pay kind 2 is selected;
    ''' hiding it again is left to the pay-kind handler.
    ''' </summary>
    Private Sub cmbAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAccount.SelectedIndexChanged
        If IsNothing(cmbAccount.EditValue) = False Then
            If rdrgrpPayKind.SelectedIndex = 2 Then
                lcgCheque.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            End If
        End If
    End Sub

    Private Sub tsShowOnlyNotRefunded_Toggled(sender As Object, e As EventArgs) Handles tsShowOnlyNotRefunded.Toggled
        LoadData()
    End Sub

    Private Sub optReceivedLoan_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dim m_Key As RegistryKey
        ' The value is stored under HKCU\Software\Zenrerix as either "Maximized" or "width,height",
        ' e.g. "1200,800".
        If Me.WindowState = FormWindowState.Maximized Then
            ' CreateSubKey opens the key or creates it if it is missing, so the first close works
            ' too; the key is closed after either branch.
            m_Key = Registry.CurrentUser.CreateSubKey("Software\Zenrerix")
            m_Key.SetValue("optReceivedLoan", "Maximized")
        Else
            m_Key = Registry.CurrentUser.CreateSubKey("Software\Zenrerix")
            m_Key.SetValue("optReceivedLoan", String.Format("{0},{1}", Me.Width, Me.Height))

        End If
        m_Key.Close()

    End Sub

    ''' <summary>
    ''' Fills the entry combo and the grid's repository combo from two GetAccounts calls that differ
    ''' only in the Boolean argument. Each account's Name becomes the item's text and its Id the
    ''' item's value.
    ''' </summary>
    Private Sub optReceivedLoan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim allData = Zenrerix.Core.Access.Accounts.GetAccounts(MyDBLayer.ConnectionString, True)
            For i As Integer = 0 To allData.Count - 1
                Dim item As New ImageComboBoxItem
                item.Description = allData(i).Name
                item.Value = allData(i).Id
                Me.cmbAccount.Properties.Items.Add(item)
            Next
            allData = Zenrerix.Core.Access.Accounts.GetAccounts(MyDBLayer.ConnectionString, False)
            For i As Integer = 0 To allData.Count - 1
                Dim item As New ImageComboBoxItem
                item.Description = allData(i).Name
                item.Value = allData(i).Id
                RepositoryItemImageComboBoxAccounts.Items.Add(item)
            Next

            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "", 0, 0, 0, False, PersonType.UnknownType, True, PersonType.UnknownType, True, False)
            ' Setting SelectedIndex to 1 raises rdrgrpPayKind_SelectedIndexChanged if the index
            ' changes, which hides the cheque group and enables the reference field before
            ' FirstOpen is cleared.
            rdrgrpPayKind.SelectedIndex = 1
            FirstOpen = False

            'This code shows grid data
            LoadData()


        Catch ex As Exception
            ' Any setup failure is shown in a message box; if it happens before FirstOpen is
            ' cleared, LoadData keeps returning early and the grid stays empty.
            Dim result As DialogResult = XtraMessageBox.Show(String.Format("{0} : {1}", "خطای سیستم", ex.Message), "اخطار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
