' Splits one entered payment across several unpaid expenses and saves one payment record per
' expense row. Load reads the auto-calculation setting, fills the group and account lists and the
' tree of unpaid expenses. Typing a paid amount can spread it over the rows in order, and
' double-clicking a row toggles that row's share by hand. Pay checks every rule, then saves each
' row with a positive pay value. The first saved row carries any wage, and its returned ID becomes
' TopId for the rows saved after it, while isloading keeps the toggle handler from writing
' settings during Load.
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports Zenrerix.Core.Access
Imports Zenrerix.Core

Public Class optHazinehAddPaymentMulti
    ''' <summary>
    ''' Stays True while Load sets tsAutoCalc.IsOn, so the Toggled handler raised by that assignment
    ''' neither writes the setting back nor recalculates; Load clears it when it finishes.
    ''' </summary>
    Public isloading As Boolean = True

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' Checks run in a fixed order: row sums, validation rules, date and amount, future-date
    ''' confirmation, reference number, then cheque amounts. Any failure exits before anything is
    ''' saved.
    ''' </summary>
    Private Sub btnPay_Click(sender As System.Object, e As System.EventArgs) Handles btnPay.Click

        If IsDataValid() = False Then
            Exit Sub
        End If

        If DxValidationProvider1.Validate() = False Then
            Exit Sub
        End If

        ' Or evaluates all three tests, so an empty date, an empty amount or a zero amount each
        ' stop the save.
        If PersianDatePickerPayDate.PersianText.Text = "" Or Me.CalcEditPaidAmount.Text = "" Or Me.CalcEditPaidAmount.Value = 0 Then
            XtraMessageBox.Show("اطلاعات فرم صحیح نمی باشد.", "اشکال در داده ها", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        ' This compares the date strings as text, so it orders dates correctly only when both
        ' strings share the same zero-padded year-month-day layout. Any answer other than Yes
        ' aborts, and the default button is Cancel.
        If PersianDatePickerPayDate.PersianText.Text > PersianTools.GetPersianDate(Now()) Then
            If XtraMessageBox.Show("تاریخ وارد شده برای پرداخت مربوط به آینده است." & Chr(13) & "آیا مطمئن هستید؟", "اشکال در داده ها", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If

        ' A reference number is demanded only when this setting is Yes and pay kind is 1 or 3, the
        ' same kinds for which the selection handler enables lciRefNo.
        If GetSettingValue(REFERENCE_NO_REQUIRED_SETTING, "") = General.Yes Then
            If rdrgrpPayKind.SelectedIndex = 1 Or rdrgrpPayKind.SelectedIndex = 3 Then
                If txtRefNo.Text = "" Then
                    XtraMessageBox.Show("شماره مدرک نمی تواند خالی باشد.", "اشکال در داده ها", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If
        End If

        'check for cheque param
        If rdrgrpPayKind.SelectedIndex = 2 AndAlso IsNothing(Me.SearchLookUpEditCheques.EditValue) = False Then
            ' The first test fails when the payment exceeds the cheque amount. The second
            ' subtracts costs already linked to the cheque. Example: a 1000 cheque with 700 linked
            ' and a 400 payment passes the first test, but 300 < 400 stops at the second.
            Dim issuedChequeAmount As Double = IssuedCheques.GetIssuedCheque(Me.SearchLookUpEditCheques.EditValue, DBConnection.ConnectionString).Amount.Value
            If issuedChequeAmount < Me.CalcEditPaidAmount.EditValue Then
                DevExpress.XtraEditors.XtraMessageBox.Show("مبلغ پرداخت بزرگتر از مبلغ چک می باشد.", "اشکال در داده ها", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            ElseIf issuedChequeAmount - IssuedCheques.GetAmountOfRelatedCosts(Me.SearchLookUpEditCheques.EditValue, DBConnection.ConnectionString) < Me.CalcEditPaidAmount.EditValue Then
                XtraMessageBox.Show("مقدار مصرفی چک، کمتر از مقدار پرداختی شما به هزینه ها می باشد" + Chr(13) + "آیا قصد ادامه را دارید؟", "اشکال در داده ها", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End If
        'end check for cheque param

        Try

            ' Zero means no row has been saved yet. A row that returns a positive ID makes every
            ' later row take the TopId branch instead of the wage branch.
            Dim firstPayment As Integer = 0  'for storing top payment id if payment has wage

            For i = 0 To Me.trlsExpenses.Nodes.Count - 1
                ' Rows at zero or below are skipped, the same rows IsDataValid leaves out of its
                ' sum.
                If Me.trlsExpenses.Nodes(i).Item(Me.trlscolPayValue) > 0 Then


                    Dim objCAP As New CostsAndPayments
                    ' Each payment is tied to its expense through the ID column loaded by
                    ' LoadExpenses.
                    objCAP.ID = Me.trlsExpenses.Nodes(i).Item(Me.TrlscolExpID)
                    ' The account is optional here. It is required only when Load attached the
                    ' validation rule under the autosave setting.
                    If Me.cmbAccounts.SelectedIndex > -1 Then
                        objCAP.AccountID = Me.cmbAccounts.EditValue
                    End If
                    If rdrgrpPayKind.SelectedIndex = 2 AndAlso IsNothing(Me.SearchLookUpEditCheques.EditValue) = False Then
                        objCAP.ChequeID = Me.SearchLookUpEditCheques.EditValue
                    End If
                    objCAP.CommentForPayment = Me.MemoExEditPaymentComment.Text
                    objCAP.PaidAmount = Me.trlsExpenses.Nodes(i).Item(Me.trlscolPayValue)
                    objCAP.PaidDate = PersianDatePickerPayDate.PersianText.Text

                    ' Radio indexes 0 to 3 must keep this order, because the selection handler,
                    ' the reference check and the cheque check all use the same indexes.
                    Select Case rdrgrpPayKind.SelectedIndex
                        Case 0
                            objCAP.PayKind = PayMethods.Naqdi
                        Case 1
                            objCAP.PayKind = PayMethods.Banki
                        Case 2
                            objCAP.PayKind = PayMethods.Cheki
                        Case 3
                            objCAP.PayKind = PayMethods.Kartkhan
                    End Select

                    objCAP.ReferenceID = txtRefNo.Text

                    ' Only the first saved row gets GroupID 1 and the wage from CalcEditKarmozd.
                    ' Example: rows of 500 and 300 with a wage of 20 save the first row with the
                    ' wage, and its returned ID becomes the second row's TopId.
                    If firstPayment > 0 Then
                        objCAP.TopId = firstPayment
                        Dim ret As Integer = objCAP.AddPayment(SettingsManager.DBUserID, DBConnection.ConnectionString)
                    Else
                        If Me.CalcEditKarmozd.Value > 0 Then
                            objCAP.GroupID = 1
                            objCAP.WageAmount = Me.CalcEditKarmozd.Value
                        End If
                        firstPayment = objCAP.AddPayment(SettingsManager.DBUserID, DBConnection.ConnectionString)
                    End If

                End If
            Next

            ' Rows are saved one by one with no enclosing transaction here, so rows saved before
            ' an exception stay saved.
            FlyoutPanel1.ShowPopup()

        Catch ex As Exception
            ' Only an exception whose message equals COSTS_PAYMENT_EXCEPTION_OPTION gets the
            ' cheque-specific text. All others show ex.Message.
            If ex.Message = COSTS_PAYMENT_EXCEPTION_OPTION Then
                XtraMessageBox.Show("مقدار مصرف چک، بزرگتر از مقدار پرداخت می باشد. لطفا ابتدا نسبت به اختصاص بخشی یا کل مقدار پرداختی چک به هزینه ها اقدام نمایید.", "اشکال در پرداخت", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                XtraMessageBox.Show(String.Format("در عملیات پرداخت خطایی رخ داده است." + ControlChars.NewLine + "جزئیات خطا: {1}", RESOURCE_HELPER_FORMAT_EXCEPTION_MESSAGE, ex.Message), RESOURCE_HELPER_FORMAT_EXCEPTION_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try

        ' Reached after both success and caught errors, but not after the early Exit Sub checks.
        ' The reload drops expenses that are now fully paid and resets the pay column.
        LoadExpenses()

    End Sub

    ''' <summary>
    ''' The cheque picker is enabled only for kind 2 with an account chosen, since cheques are
    ''' listed per account. If the account is chosen later, cmbAccounts_SelectedIndexChanged enables
    ''' it instead.
    ''' </summary>
    Private Sub rdrgrpPayKind_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdrgrpPayKind.SelectedIndexChanged

        Select Case rdrgrpPayKind.SelectedIndex
            Case 0
                Me.lciCheques.Enabled = False
                Me.lciRefNo.Enabled = False
            Case 1
                Me.lciCheques.Enabled = False
                Me.lciRefNo.Enabled = True
            Case 2
                If Me.cmbAccounts.SelectedIndex > -1 Then
                    Me.lciCheques.Enabled = True
                End If
                Me.lciRefNo.Enabled = False
            Case 3
                Me.lciCheques.Enabled = False
                Me.lciRefNo.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' Returns False after showing a message when any row pays more than it still owes, or when the
    ''' positive pay values do not add up exactly to the paid amount. Any exception during the check
    ''' is shown and also yields False.
    ''' </summary>
    Private Function IsDataValid() As Boolean
        Try
            Dim remainedSum As Double = Me.CalcEditPaidAmount.EditValue
            For i = 0 To Me.trlsExpenses.Nodes.Count - 1
                ' Only rows above zero are subtracted, as only those are saved, so the remainder
                ' is zero only when the saved rows sum to the total. Example: total 1000 with 400
                ' and 300 leaves 300 and is rejected.
                If Me.trlsExpenses.Nodes(i).Item(Me.trlscolPayValue) > 0 Then
                    remainedSum -= Me.trlsExpenses.Nodes(i).Item(Me.trlscolPayValue)
                End If

                ' Checked inside the loop, so the first row that overpays stops validation before
                ' the sum is tested.
                If Me.trlsExpenses.Nodes(i).Item(Me.trlscolPayValue) > Me.trlsExpenses.Nodes(i).Item(Me.trlscolNotPaidValue) Then
                    XtraMessageBox.Show("مقدار پرداخت بیش از مقدار باقیمانده می باشد.", "اشکال در داده ها", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return False
                End If
            Next

            ' A positive remainder means the paid amount exceeds the table's sum. A negative one
            ' means the reverse: a total of 500 with rows of 400 and 300 leaves -200 and is
            ' rejected.
            If remainedSum > 0 Then
                XtraMessageBox.Show("مقدار پرداختی از مجموع مقادیر پرداخت شده در جدول، بیشتر می باشد.", "اشکال در داده ها", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return False
            End If

            If remainedSum < 0 Then
                XtraMessageBox.Show("مقدار پرداختی از مجموع مقادیر وارد شده در جدول، کمتر است. لطفا نسبت به مخصوص آن در جدول اقدام نمایید." & Chr(13) & "در صورت عدم مصرف پرداخت مازاد، لطفا اطلاعات آن را ثبت نمایید.", "اشکال در داده ها", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return False
            End If

            Return True
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("در عملیات پرداخت خطایی رخ داده است." + ControlChars.NewLine + "جزئیات خطا: {1}", RESOURCE_HELPER_FORMAT_EXCEPTION_MESSAGE, ex.Message), RESOURCE_HELPER_FORMAT_EXCEPTION_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs only for user toggles. Turning it on stores Yes for the current user and redistributes
    ''' right away through the amount handler, with Nothing arguments. Turning it off keeps the
    ''' current row values, and either way all setting values are read back into LastReadSettings.
    ''' </summary>
    Private Sub tsAutoCalc_Toggled(sender As System.Object, e As System.EventArgs) Handles tsAutoCalc.Toggled
        If isloading = False Then
            If tsAutoCalc.IsOn = True Then
                Settings.SetSettingValue(AUTO_CAL_COSTS_SETTING, General.Yes, A.k.UserId, DBConnection.ConnectionString)
                CalcEditPaidAmount_EditValueChanged(Nothing, Nothing)
            Else
                Settings.SetSettingValue(AUTO_CAL_COSTS_SETTING, A.i.hh(14568), A.k.UserId, DBConnection.ConnectionString)
            End If
            A.l.LastReadSettings = Settings.GetAllSettingValues(DBConnection.ConnectionString)
        End If
    End Sub

    ''' <summary>
    ''' isloading stays True until every control is filled, so change handlers raised here skip
    ''' their setting writes.
    ''' </summary>
    Private Sub optPayAtOnce_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        isloading = True

        ' With no stored value the default is Yes, so auto-calculation starts on.
        Dim tmp As String = GetSettingValue(AUTO_CAL_COSTS_SETTING, General.Yes)
        If tmp = General.Yes Then
            tsAutoCalc.IsOn = True
        Else
            tsAutoCalc.IsOn = False
        End If

        Dim objGroups As List(Of Zenrerix.Core.Access.Group) = Groups.GetGroups(DBConnection.ConnectionString, 0)

        For i = 0 To objGroups.Count - 1

            Dim itm As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            itm.Description = objGroups(i).Name
            itm.Value = objGroups(i).Id

            Me.RepositoryItemImageComboBoxGroup.Items.Add(itm)
        Next


        ' Clearing first keeps a repeated Load from adding the accounts twice.
        Me.cmbAccounts.Properties.Items.Clear()

        Dim objAccounts As List(Of Zenrerix.Core.Access.Account) = Accounts.GetAccounts(DBConnection.ConnectionString, True)

        For i = 0 To objAccounts.Count - 1
            Dim itm As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            itm.Description = objAccounts(i).Name
            itm.Value = objAccounts(i).Id

            Me.cmbAccounts.Properties.Items.Add(itm)
        Next

        ' The account becomes required only under this setting. With exactly one account, it is
        ' also preselected so the rule passes without user input.
        If GetSettingValue(AUTOSAVE_SETTING, A.i.hh(14568)) = General.Yes Then
            Dim accountValidation As New DevExpress.XtraEditors.DXErrorProvider.ConditionValidationRule
            accountValidation.ConditionOperator = ConditionOperator.IsNotBlank
            accountValidation.ErrorText = "فیلد حساب پرداخت نمی تواند خالی باشد."

            DxValidationProvider1.SetValidationRule(Me.cmbAccounts, accountValidation)
            If objAccounts.Count = 1 Then
                Me.cmbAccounts.SelectedIndex = 0
            End If
        End If

        ' Where this changes the index, it raises the selection handler, which sets the cheque and
        ' reference items for kind 0.
        rdrgrpPayKind.SelectedIndex = 0
        ' The wage field is disabled when the setting holds the same value that is passed as its
        ' default here.
        tmp = GetSettingValue(COSTS_REDUCATION_USING_KARMOZD, A.i.hh(14568))
        If tmp = A.i.hh(14568) Then
            Me.lciKarmozd.Enabled = False
        End If

        LoadExpenses()

        isloading = False
    End Sub

    ''' <summary>
    ''' Lists only expenses that still have an unpaid part. The tree is cleared before the unbound
    ''' load, so repeated calls replace the rows rather than appending.
    ''' </summary>
    Private Sub LoadExpenses()

        Dim dt As DataTable = CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), DBConnection.ConnectionString, False, True, 0, "", "", 0, Core.DivisionStatus.OnlyHaveNotPaid)

        Me.trlsExpenses.Nodes.Clear()

        Me.trlsExpenses.BeginUnboundLoad()
        For Each row As DataRow In dt.Rows
            ' The last value is the unpaid part. For example, an amount of 1000 with 250 paid
            ' gives 750, which caps both the auto-fill and the IsDataValid check.
            Dim nd = Me.trlsExpenses.Nodes.Add(New Object() {row("ID"), row("ExpName"), row("تاریخ"), row("Amount"), row("Amount") - row("پرداخت شده")})
        Next
        Me.trlsExpenses.EndUnboundLoad()
    End Sub


    ''' <summary>
    ''' Fills rows in order, greedily, giving each row the smaller of its unpaid value and what is
    ''' left. Example: a payment of 1000 over unpaid rows of 600, 300 and 400 gives 600, 300 and
    ''' 100, and any later rows get 0.
    ''' </summary>
    Private Sub CalcEditPaidAmount_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEditPaidAmount.EditValueChanged

        Try
            Dim remainder As Double = Convert.ToDouble(Me.CalcEditPaidAmount.Value)

            For i = 0 To Me.trlsExpenses.Nodes.Count - 1

                If tsAutoCalc.IsOn = True Then
                    If Me.trlsExpenses.Nodes(i).Item(Me.trlscolNotPaidValue) <= remainder Then
                        Me.trlsExpenses.Nodes(i).Item(Me.trlscolPayValue) = Me.trlsExpenses.Nodes(i).Item(Me.trlscolNotPaidValue)
                    Else
                        Me.trlsExpenses.Nodes(i).Item(Me.trlscolPayValue) = remainder
                    End If
                End If

                ' Runs even with auto-calculation off, in which case the loop only subtracts and
                ' leaves the rows unchanged.
                remainder -= Me.trlsExpenses.Nodes(i).Item(Me.trlscolPayValue)
            Next
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("در عملیات پرداخت خطایی رخ داده است." + ControlChars.NewLine + "جزئیات خطا: {1}", RESOURCE_HELPER_FORMAT_EXCEPTION_MESSAGE, ex.Message), RESOURCE_HELPER_FORMAT_EXCEPTION_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' A cleared account, with EditValue set to Nothing, leaves the previous cheque list in place.
    ''' </summary>
    Private Sub cmbAccounts_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbAccounts.SelectedIndexChanged
        If IsNothing(Me.cmbAccounts.EditValue) = False Then
            If rdrgrpPayKind.SelectedIndex = 2 Then
                Me.lciCheques.Enabled = True
            End If

            LoadCheques()
        End If
    End Sub

    Public Sub LoadCheques()
        ' Cheques are filtered by the selected account, and the other arguments are fixed.
        Dim dt As DataTable = IssuedCheques.LoadIssuedCheques(DBConnection.ConnectionString, Me.cmbAccounts.EditValue, 0, True, "", "", "", "", "", "", True, False)
        Me.SearchLookUpEditCheques.Properties.DataSource = dt
    End Sub

    ''' <summary>
    ''' Only the Plus button opens the add dialog. On OK the list is reloaded before the new ID is
    ''' assigned, so that the ID exists in the data source.
    ''' </summary>
    Private Sub SearchLookUpEditCheques_ButtonClick(sender As Object, e As Controls.ButtonPressedEventArgs) Handles SearchLookUpEditCheques.ButtonClick

        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
            Using frmAddIssuedCheques As New optIssuedChequesAdd
                If Me.cmbAccounts.SelectedIndex > -1 Then
                    frmAddIssuedCheques.AccountID = Me.cmbAccounts.EditValue
                End If

                If frmAddIssuedCheques.ShowDialog() = DialogResult.OK Then
                    LoadCheques()
                    Me.SearchLookUpEditCheques.EditValue = frmAddIssuedCheques.ChqueID
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Toggles the focused row. A row at zero gets the smaller of its unpaid value and the amount
    ''' not yet spread, and any other row is reset to 0. Example: a payment of 1000 with 700 already
    ''' spread and 500 unpaid on the focused row gives 300.
    ''' </summary>
    Private Sub trlsExpenses_DoubleClick(sender As Object, e As System.EventArgs) Handles trlsExpenses.DoubleClick
        If IsNothing(Me.trlsExpenses.FocusedNode) = False Then

            If Me.trlsExpenses.FocusedNode.Item(Me.trlscolPayValue) = 0 Then

                Dim remainder As Double = Me.CalcEditPaidAmount.EditValue

                For i = 0 To Me.trlsExpenses.Nodes.Count - 1
                    remainder -= Me.trlsExpenses.Nodes(i).Item(Me.trlscolPayValue)
                Next

                If Me.trlsExpenses.FocusedNode.Item(Me.trlscolNotPaidValue) <= remainder Then
                    Me.trlsExpenses.FocusedNode.Item(Me.trlscolPayValue) = Me.trlsExpenses.FocusedNode.Item(Me.trlscolNotPaidValue)
                Else
                    Me.trlsExpenses.FocusedNode.Item(Me.trlscolPayValue) = remainder
                End If

            Else
                Me.trlsExpenses.FocusedNode.Item(Me.trlscolPayValue) = 0
            End If

        End If

    End Sub

End Class
