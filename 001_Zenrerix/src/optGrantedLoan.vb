' Lists granted loans in a grid, records new loans from the input fields, and opens other dialogs
' to edit loans or add issued cheques. The private _FirsLoad flag ties these together: it is set
' before InitializeComponent and cleared only at the end of the Load handler, so Refresh leaves
' the grid empty until the account combos, person selector and pay kind are set up. A save is
' checked in a fixed order: the validation provider, then required fields, the reference number,
' the amount against the returned amount, and the chosen cheque's balance. After those checks a
' confirmation is asked, then the loan is inserted, the grid is reloaded and the inputs are
' cleared. Closing the form stores its size or maximized state in the registry.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports Zenrerix.Core

Public Class optGrantedLoan

    Sub New()
        ' Set before InitializeComponent so that any Refresh reached while the designer code sets
        ' up controls, such as through the toggle's Toggled handler, returns without querying the
        ' database.
        _FirsLoad = True
        InitializeComponent()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' True from construction until the Load handler has filled the combos; Refresh checks it and
    ''' does nothing while it is True.
    ''' </summary>
    Private _FirsLoad As Boolean

    ''' <summary>
    ''' Reloads the grid with the toggle state as the filter and 0 as the last argument, then
    ''' resizes the columns to fit; called after load, insert, edit, delete and each toggle change.
    ''' </summary>
    Private Sub Refresh()
        If Not _FirsLoad Then
            Dim grantloans = Zenrerix.Core.Access.GrantedLoans.List(tsShowOnlyNotRefunded.IsOn,
                                                                    FppData.ConnectionString, 0)
            grdGrantedLoans.DataSource = grantloans
            grdviewGrantedLoans.BestFitColumns()
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(grdGrantedLoans, "وام های اعطا شده", 100, False)
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' With no focused row there is no id to delete, so nothing happens.
        If IsNothing(grdviewGrantedLoans.GetFocusedRow) Then Exit Sub

        ' The default button is the third one (Cancel), so pressing Enter does not delete; any
        ' answer other than Yes stops here.
        If XtraMessageBox.Show("آیا مایلید کرد جاری حذف شود؟",
                           "ثبت اطلاعات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question,
                            MessageBoxDefaultButton.Button3) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
        Try
            ' Reads the id from the focused row's colId cell; a value CInt cannot convert throws
            ' and is shown by the generic error branch.
            Dim grantedId = CInt(grdviewGrantedLoans.GetFocusedRowCellValue(colId))
            Zenrerix.Core.Access.GrantedLoans.Delete(grantedId, intCurrentUserId, FppData.ConnectionString)
            lblMessage.Text = "عملیا با موفقیت انجام شد"
            FlyoutPanel1.ShowPopup()
            Refresh()
        Catch ex As Exception
            ' The thrown message is compared with the GrantedLoans.InUse constant, which separates
            ' a refused delete of a loan still in use from any other failure.
            If ex.Message = GrantedLoans.InUse Then
                XtraMessageBox.Show("امکان حذف این پرداخت وجود ندارد",
                                    "خطا",
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Error,
                                    MessageBoxDefaultButton.Button1)
            Else
                XtraMessageBox.Show(String.Format(msgUnknownError, msgExecption, ex.Message),
                                 "خطا",
                                 MessageBoxButtons.OK,
                                 MessageBoxIcon.Error,
                                 MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Only the Plus button acts; the new cheque dialog starts with the currently selected account.
    ''' </summary>
    Private Sub SearchLookUpEditCheques_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SearchLookUpEditCheques.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
            Using add As New optIssuedChequesAdd
                add.AccountID = cmbAccount.EditValue
                If add.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    ' The cheque list is reloaded before the new id is selected, so the lookup's
                    ' data source already holds that cheque when EditValue is set.
                    LoadCheques()
                    SearchLookUpEditCheques.EditValue = add.ChqueID
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Fills the cheque lookup with issued cheques for whichever account cmbAccount currently
    ''' holds; called again whenever the account changes.
    ''' </summary>
    Public Sub LoadCheques()
        Dim cheq = IssuedCheques.LoadIssuedCheques(FppData.ConnectionString, cmbAccount.EditValue, 0, True, "", "",
                                                   "", "", "", "", True, False)
        SearchLookUpEditCheques.Properties.DataSource = cheq
    End Sub


    ''' <summary>
    ''' The cheque lookup's Enabled state set here also decides, at save time, whether a cheque is
    ''' checked and attached to the loan.
    ''' </summary>
    Private Sub rdrgrpPayKind_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdrgrpPayKind.SelectedIndexChanged
        Select Case rdrgrpPayKind.SelectedIndex
            Case 0 ' Cash
                lciCheques.Enabled = False
                lciRefNo.Enabled = True
            Case 1 ' Transfer
                lciCheques.Enabled = False
                lciRefNo.Enabled = True
            Case 2 'Cheque
                ' With no account chosen yet, the cheque lookup stays disabled;
                ' cmbAccount_SelectedIndexChanged enables it once an account is picked while index
                ' 2 is selected.
                If cmbAccount.SelectedIndex > -1 Then
                    lciCheques.Enabled = True
                End If
                lciRefNo.Enabled = False
            Case 3 ' Other
                lciCheques.Enabled = False
                lciRefNo.Enabled = True
        End Select
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If IsNothing(grdviewGrantedLoans.GetFocusedRow) Then Exit Sub

        Try
            Dim grantId = CInt(grdviewGrantedLoans.GetFocusedRowCellValue(colId))
            Dim issued As New optGrantedLoanEdit
            issued.LoanId = grantId
            ' The grid is reloaded only when the edit dialog returns OK; any other result leaves
            ' it as it is.
            If issued.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Refresh()
            End If

        Catch ex As Exception
            Dim a As DialogResult = XtraMessageBox.Show(String.Format(msgUnknownError, msgExecption, ex.Message),
                                 "خطا",
                                 MessageBoxButtons.OK,
                                 MessageBoxIcon.Error,
                                 MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        If DxValidationProvider1.Validate Then

            ' Validation ---->
            If CalcEditAmount.Text = "" Then CalcEditAmount.Value = 0
            ' Or evaluates every operand. The empty amount text was turned into 0 just above, so
            ' an empty amount field fails the Value <= 0 test.
            If PersonSelector1.EditValue = 0 Or CalcEditAmount.Value <= 0 Or cmbAccount.SelectedIndex < 0 Or CalcEditReturnedAmount.Value <= 0 Then
                Dim a As DialogResult = XtraMessageBox.Show(msgFillTheFields,
                    msgError,
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Error,
                    MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            Dim wageControl = A.l.SettingValue(ScaleConst.karmozd, "")
            ' When the setting returns "1", pay kind indexes 1 and 3 require a reference number;
            ' indexes 0 and 2 never do.
            If wageControl = "1" Then
                If rdrgrpPayKind.SelectedIndex = 1 Or rdrgrpPayKind.SelectedIndex = 3 Then
                    If txtRefNo.Text = "" Then
                        XtraMessageBox.Show(msgInsertRefNo,
                           msgError,
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Error,
                           MessageBoxDefaultButton.Button1)

                        Exit Sub
                    End If

                End If
            End If
            ' The returned amount may equal the amount but not be less: amount 1000 with returned
            ' 900 is rejected, while 1000 with 1000 passes.
            If CalcEditReturnedAmount.Value < CalcEditAmount.Value Then
                XtraMessageBox.Show("مبلغ اصل وام نمی تواند از مبلغ بیشتر شود",
                           msgError,
                           MessageBoxButtons.OK,
                           MessageBoxIcon.Error,
                           MessageBoxDefaultButton.Button1)

                Exit Sub
            End If

            ' Two checks against the chosen cheque. First, its face amount must cover the payment.
            ' Second, that amount minus its related costs must also cover it. For example, a
            ' cheque of 5000 with 3000 in related costs and a payment of 2500 passes the first
            ' check but fails the second, since 2000 < 2500.
            If Not IsNothing(SearchLookUpEditCheques.EditValue) And lciCheques.Enabled Then
                Dim amount = Zenrerix.Core.Access.IssuedCheques.GetIssuedCheque(SearchLookUpEditCheques.EditValue,
                                                                                FppData.ConnectionString).Amount.Value
                If amount < CalcEditAmount.EditValue Then
                    Dim a As DialogResult = XtraMessageBox.Show("مبلغ پرداخت از چک این سند بیشتر است، آیا ادامه می دهید؟",
                                                                msgError,
                                                                MessageBoxButtons.OK,
                                                                MessageBoxIcon.Error,
                                                                MessageBoxDefaultButton.Button1)
                    Exit Sub

                ElseIf amount - Zenrerix.Core.Access.IssuedCheques.GetAmountOfRelatedCosts(SearchLookUpEditCheques.EditValue,
                                                                                           FppData.ConnectionString) <
                        CalcEditAmount.EditValue Then
                    XtraMessageBox.Show("مبلغ پرداخت از چک این سند بیشتر است",
                                        msgError,
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Error,
                                        MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If

            Dim selectedAccouont = CType(cmbAccount.SelectedItem, DevExpress.XtraEditors.Controls.ImageComboBoxItem)

            ' The default button is again Cancel, so the insert runs only on an explicit Yes.
            If XtraMessageBox.Show("آیا از ثبت اطلاعات اطمینان دارید؟",
                                  "ثبت اطلاعات",
                                  MessageBoxButtons.YesNoCancel,
                                  MessageBoxIcon.Question,
                                  MessageBoxDefaultButton.Button3) = System.Windows.Forms.DialogResult.Yes Then
                Try

                    Dim loan As New GrantedLoan
                    loan.Amount = CalcEditAmount.EditValue
                    loan.ReturnedAmount = CalcEditReturnedAmount.Value
                    loan.Description = MemoExEditDesc.Text
                    loan.LoanDate = PersianDatePickerLoanDate.PersianText.Text
                    loan.PersonID = PersonSelector1.EditValue

                    loan.AccountId = cmbAccount.EditValue
                    loan.PayKind = rdrgrpPayKind.EditValue
                    Dim chequeid = 0
                    ' Uses the same condition as the cheque checks above, so a cheque is attached
                    ' only if it was the one checked.
                    If Not IsNothing(SearchLookUpEditCheques.EditValue) And lciCheques.Enabled Then
                        loan.ChequeId = SearchLookUpEditCheques.EditValue
                    End If
                    loan.RefNumber = txtRefNo.Text
                    loan.CreatorID = intCurrentUserId
                    ' WageAmount is assigned only for a positive value; zero leaves the property
                    ' untouched on the new loan.
                    If CalcEditKarmozd.Value > 0 Then
                        loan.WageAmount = CalcEditKarmozd.Value
                    End If

                    ' After the insert the grid is reloaded and TabPane1 moves to page index 1.
                    Zenrerix.Core.Access.GrantedLoans.Insert(loan, intCurrentUserId, FppData.ConnectionString)
                    Refresh()
                    TabPane1.SelectedPageIndex = 1

                    lblMessage.Text = "تغییرات با موفقیت ذخیره شد"
                    FlyoutPanel1.ShowPopup()
                    ' Only these inputs are reset; the returned amount, date, pay kind and wage
                    ' keep their values for the next entry.
                    PersonSelector1.EditValue = 0
                    CalcEditAmount.EditValue = 0
                    ' Clearing the account raises cmbAccount_SelectedIndexChanged, which returns
                    ' early on a Nothing EditValue and so does not reload cheques.
                    cmbAccount.EditValue = Nothing

                    SearchLookUpEditCheques.EditValue = Nothing
                    txtRefNo.Text = ""
                    MemoExEditDesc.Text = ""
                    ' The amount text is cleared only after a successful insert.
                    CalcEditAmount.Text = ""

                Catch ex As Exception
                    Dim a As DialogResult = XtraMessageBox.Show(String.Format(msgUnknownError, msgExecption, ex.Message),
                                 "خطا",
                                 MessageBoxButtons.OK,
                                 MessageBoxIcon.Error,
                                 MessageBoxDefaultButton.Button1)
                End Try
            End If

        Else
            Dim a As DialogResult = XtraMessageBox.Show(msgFillTheFields,
                               msgError,
                               MessageBoxButtons.OK,
                               MessageBoxIcon.Error,
                               MessageBoxDefaultButton.Button1)
        End If
    End Sub

    ''' <summary>
    ''' Writes one value named optGrantedLoan under SubKey in the current user's registry hive:
    ''' "Max" when maximized, otherwise the width and height joined by X, for example "1024X768".
    ''' </summary>
    Private Sub SaveCustomerWindowPlace(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.WindowState = FormWindowState.Maximized Then
            Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(SubKey)
                key.SetValue("optGrantedLoan", "Max")
            End Using
        Else
            Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(SubKey)
                key.SetValue("optGrantedLoan", String.Format("{0}X{1}", Me.Width, Me.Height))
            End Using
        End If
    End Sub

    Private Sub optGrantedLoan_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Account List
            Dim LstAcc = Accounts.GetAccounts(FppData.ConnectionString, True)
            For i = 0 To LstAcc.Count - 1
                Dim itmAcc = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                itmAcc.Description = LstAcc(i).Name
                itmAcc.Value = LstAcc(i).Id
                cmbAccount.Properties.Items.Add(itmAcc)
            Next

            LstAcc = Accounts.GetAccounts(FppData.ConnectionString, False)
            For i = 0 To LstAcc.Count - 1
                Dim itmAcc = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                itmAcc.Description = LstAcc(i).Name
                itmAcc.Value = LstAcc(i).Id
                RepositoryItemImageComboBoxAccounts.Items.Add(itmAcc)
            Next


            PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, "###", 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False)
            ' Setting SelectedIndex raises rdrgrpPayKind_SelectedIndexChanged, which for index 1
            ' enables the reference number and disables the cheque lookup.
            rdrgrpPayKind.SelectedIndex = 1 ' Bank
            Dim karmozdSetting = A.l.SettingValue(ScaleConst.karmozd, ScaleConst.InitCode)
            ' InitCode is also the default passed in, so the wage field is disabled both when the
            ' setting holds InitCode and when the call falls back to its default.
            If karmozdSetting = ScaleConst.InitCode Then lciKarmozd.Enabled = False

            ' Cleared only after every combo and selector is set up, so the first Refresh is the
            ' one that fills the grid.
            _FirsLoad = False
            Refresh()
        Catch ex As Exception
            Dim a As DialogResult = XtraMessageBox.Show(String.Format(msgUnknownError, msgExecption, ex.Message),
                                 "خطا",
                                 MessageBoxButtons.OK,
                                 MessageBoxIcon.Error,
                                 MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub cmbAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAccount.SelectedIndexChanged
        ' An empty account, as after a successful save, leaves the cheque list and lookup state
        ' unchanged.
        If IsNothing(cmbAccount.EditValue) Then Exit Sub
        If rdrgrpPayKind.SelectedIndex = 2 Then
            lciCheques.Enabled = True
        End If
        LoadCheques()
    End Sub

    ''' <summary>
    ''' Each switch reloads the grid with the new filter; before Load has finished, Refresh ignores
    ''' it.
    ''' </summary>
    Private Sub tsShowOnlyNotRefunded_Toggled(sender As Object, e As EventArgs) Handles tsShowOnlyNotRefunded.Toggled
        Refresh()
    End Sub
End Class
