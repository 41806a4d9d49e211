' Edits one existing expense payment. On load, the form fills the account list, reads the stored
' payment and copies its date, account, pay kind, reference, comment and money source into the
' controls. It locks some of those controls for cheque-linked or systematic payments. Changing the
' money source or the account reloads the matching picker's list. The Edit button checks the
' input, maps the controls back to ids and enum names, sends them to CostsAndPayments.EditPayment
' and closes with DialogResult.Yes. exppayid and IsSystematic must be set before the form is
' shown, because Load reads both.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess
Imports Zenrerix.Core

Public Class optHazinehEditPayment
    ''' <summary>
    ''' Id of the payment being edited. Load passes it to GetPayment and the Edit button passes it
    ''' to EditPayment, so the caller must replace the -1 default before showing the form.
    ''' </summary>
    Public exppayid As Integer = -1
    ''' <summary>
    ''' When True, Load disables the date picker. It also disables the account combo if the
    ''' payment's cost kind matches the SystematicCostKindId parameter.
    ''' </summary>
    Public IsSystematic As Boolean = False
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If PersianDatePickerPayDate.PersianText.Text = "" Then
            XtraMessageBox.Show("بمنظور ثبت پرداخت انتخاب تاریخ الزامیست", "هشیار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' The comparison is textual, so it orders dates correctly only when both strings share the
        ' same zero-padded year/month/day layout. Cancel is the default button, so pressing Enter
        ' aborts, and any answer other than Yes stops the edit.
        If PersianDatePickerPayDate.PersianText.Text > Zenrerix.Core.PersianTools.GetPersianDate(Now) Then
            Dim answer As DialogResult = XtraMessageBox.Show("تاریخ پرداخت انتخابی از روز جاری آتی می باشد . آیا ادامه می دهید ؟", "هشیار", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button3)
            If answer <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If
        ' The reference number is required only when the parameter reads exactly "True". Indexes 1
        ' and 3 are the Transfer and CardToMachine kinds in the mapping below.
        If clsCommon.ReadParameter("EnableReferenceNo", "False") = "True" Then
            If rdrgrpPayKind.SelectedIndex = 1 Or rdrgrpPayKind.SelectedIndex = 3 Then
                If txtRefNo.Text = "" Then
                    XtraMessageBox.Show("بمنظور ثبت پرداخت کارت به کارت یا کارت به دستگاه واردکردن شماره مرجع الزامیست", "هشیار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            End If
        End If
        ' Money source indexes are 0 = no linked money, 1 = a received money and 2 = an account
        ' transfer. The chosen source must have a selected item before anything is saved.
        If rdrgrpMoneySource.SelectedIndex = 1 Then
            If IsNothing(slueRecMoneys.EditValue) Then
                XtraMessageBox.Show("چنانچه در حال وارد نمودن پرداختی واقعی هستید لطفا احتسابا اقدام به درج پرداخت در بخش دریافتی ها نمایید و سپس تیک خرج نقدی از وجوه دریافتی برجسته گردد.",
                                                               "هشیار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        ElseIf rdrgrpMoneySource.SelectedIndex = 2 Then
            If IsNothing(slueAccTransfers.EditValue) Then
                XtraMessageBox.Show(
                    "لطفا انتقالی وجه مورد نظر خود را انتخاب نمایید. چنانچه اقدام به ثبت پرداخت واقعی می باشید لازم است ابتدا نسبت به ثبت و تایید پرداخت خود اقدام نمایید و سپس تیک خرج وجهی از وجوه انتقالی برجسته خواهد شد.",
                    "هشیار", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End If
        Try
            Dim iAccId As Integer = 0
            ' With no account selected, iAccId stays 0 and is sent as is.
            If cmbAccounts.SelectedIndex > -1 Then
                iAccId = CInt(cmbAccounts.EditValue)
            End If
            Dim payk As Zenrerix.Core.PayMethods
            ' If the radio index is outside 0 to 3, payk keeps its default zero value.
            Select Case rdrgrpPayKind.SelectedIndex
                Case 0
                    payk = Zenrerix.Core.PayMethods.Cash
                Case 1
                    payk = Zenrerix.Core.PayMethods.Transfer
                Case 2
                    payk = Zenrerix.Core.PayMethods.Cheque
                Case 3
                    payk = Zenrerix.Core.PayMethods.CardToMachine
            End Select
            ' Only the id that matches the chosen source is sent; the other stays 0. For example,
            ' with source 2 and both pickers still holding values, MoneyId_ is 0 and
            ' ChangedMoneyId_ is the transfer id, so a stale value in the hidden picker is
            ' ignored.
            Dim MoneyId_ As Integer = 0
            If Not IsNothing(slueRecMoneys.EditValue) Then
                If rdrgrpMoneySource.SelectedIndex = 1 Then
                    MoneyId_ = CInt(slueRecMoneys.EditValue)
                End If
            End If
            Dim ChangedMoneyId_ As Integer = 0
            If Not IsNothing(slueAccTransfers.EditValue) Then
                If rdrgrpMoneySource.SelectedIndex = 2 Then
                    ChangedMoneyId_ = CInt(slueAccTransfers.EditValue)
                End If
            End If

            ' The pay kind is sent as the enum member name, e.g. "Cash". Load reads it back the
            ' same way through Enum.Parse.
            Zenrerix.Core.Access.CostsAndPayments.EditPayment(exppayid, iAccId, MemoExEditComment.Text, PersianDatePickerPayDate.PersianText.Text, payk.ToString, txtRefNo.Text, A.k.UserId, clsCommon.ActiveLayer.ConnectionString, -1, False, MoneyId_, ChangedMoneyId_)
            ' Yes tells the caller the payment was saved. Every failure path below leaves the form
            ' open with no result set.
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()
            Return
        Catch exp As Exception
            ' Errors are matched by their exact English message text. Any other wording falls to
            ' the last branch, which shows the raw message after a Persian prefix.
            If exp.Message = "Access denied." Then
                XtraMessageBox.Show("شما دسترسی لازم برای انجام این عملیات در حال حاضر را ندارید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            ElseIf exp.Message = "Persian Date format is incorrect" Then
                XtraMessageBox.Show("فرمت تاریخ وارد شده صحیح نمی باشد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            ElseIf exp.Message = "The entered amount is bigger than the main cost amount. Please consider existing payments for current cost as well." Then
                XtraMessageBox.Show("میزان مبلغ وارد شده جهت پرداخت بالاتر از مبلغ هزینه می باشد. لطفا به پرداخت های ثبت شده قبلی هزینه جاری نیز توجه فرمایید.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            Else
                XtraMessageBox.Show(String.Format("{0} {1}", "خطایی رخ داده است:", exp.Message), "پیام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs once when the form opens. It fills the account editors before loading the payment, so
    ''' that the stored AccountId can be matched to an existing combo item.
    ''' </summary>
    Private Sub optFillBank_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmbAccounts.Properties.Items.Clear()
            Dim accounts As List(Of Zenrerix.Core.Access.Account) = Zenrerix.Core.Access.Accounts.GetAccounts(clsCommon.ActiveLayer.ConnectionString, True)
            Dim i As Integer
            Dim item As DevExpress.XtraEditors.Controls.ImageComboBoxItem
            Dim index As Integer
            For i = 0 To accounts.Count - 1
                item = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                item.Description = accounts(i).Name
                item.Value = accounts(i).Id
                index = cmbAccounts.Properties.Items.Add(item)
                ' The same item object goes into the form combo and into the repository combo used
                ' for the SrcAccount column.
                index = RepositoryItemImageComboBoxSrcAccount.Items.Add(item)
            Next
            ' The only account is picked automatically only when exactly one exists and
            ' AccountCountry is "True". Changing the selection also triggers the transfer-list
            ' reload in cmbAccounts_SelectedIndexChanged.
            If (accounts.Count = 1) And (clsCommon.ReadParameter("AccountCountry", "False") = "True") Then
                cmbAccounts.SelectedIndex = 0
            End If

            Dim Payment As Zenrerix.DALAccess.EntityClasses.ExpensePaymentHistoryEntity = Zenrerix.Core.Access.CostsAndPayments.GetPayment(exppayid, clsCommon.ActiveLayer.ConnectionString)
            PersianDatePickerPayDate.PersianText.Text = Payment.PayDate
            If Not IsDBNull(Payment.AccountId) Then
                ' A changed selection here reloads the transfer list for this account before the
                ' transfer id is assigned further down.
                cmbAccounts.EditValue = Payment.AccountId
            End If

            Try
                ' The stored pay kind name is parsed to the enum and converted to a byte for the
                ' radio group. If parsing fails, the empty Catch leaves the radio group as
                ' designed and the lock below is skipped.
                rdrgrpPayKind.EditValue = Convert.ToByte(CType([Enum].Parse(GetType(Zenrerix.Core.PayMethods), Payment.PayKind), Zenrerix.Core.PayMethods))
                ' A pay kind whose enum value is 3 and that has a linked cheque keeps its kind,
                ' reference and account fixed.
                If rdrgrpPayKind.EditValue = 3 And Not IsNothing(Payment.ChequeId) Then
                    rdrgrpPayKind.Enabled = False
                    txtRefNo.Enabled = False
                    cmbAccounts.Enabled = False
                End If
            Catch ex As Exception
            End Try

            Try
                ' If SystematicCostKindId is empty, CInt throws. If CostId has no value, .Value
                ' throws. Either way the Catch swallows it, the date stays disabled and the
                ' account combo stays enabled.
                If IsSystematic Then
                    PersianDatePickerPayDate.Enabled = False
                    Dim iCostKind As Integer = CInt(clsCommon.ReadParameter("SystematicCostKindId", ""))
                    Dim clsCostKindId As Integer? = Zenrerix.Core.Access.CostsAndPayments.GetCostEntity(Payment.CostId.Value, clsCommon.ActiveLayer.ConnectionString).CostKindId
                    If clsCostKindId = iCostKind Then
                        cmbAccounts.Enabled = False
                    End If
                End If
            Catch nex As Exception

            End Try

            ' Reference and comment are copied only when they are not DBNull, so the designer
            ' defaults remain otherwise.
            If Not IsDBNull(Payment.ReferenceId) Then
                txtRefNo.Text = Payment.ReferenceId
            End If

            If Not IsDBNull(Payment.Comment) Then
                MemoExEditComment.Text = Payment.Comment
            End If

            ' Setting SelectedIndex first raises rdrgrpMoneySource_SelectedIndexChanged, which
            ' loads the received-moneys list. That way the EditValue assigned next has a data
            ' source to match.
            If Not IsNothing(Payment.RecMoneyId) Then
                rdrgrpMoneySource.SelectedIndex = 1
                slueRecMoneys.EditValue = Payment.RecMoneyId
                ' When the payment's account equals SystematicAccountId, which defaults to 0 when
                ' the parameter is absent, the account, received-money and source layout items are
                ' all locked.
                If Payment.AccountId = Convert.ToInt32(clsCommon.ReadParameter("SystematicAccountId", "0")) Then
                    lciAccounts.Enabled = False
                    lciRecMoneys.Enabled = False
                    lciMoneySource.Enabled = False
                End If
            End If
            ' This check runs after the received-money one, so if both ids are present, source 2
            ' and the transfer are what the form shows.
            If Not IsNothing(Payment.AccountTransferId) Then
                rdrgrpMoneySource.SelectedIndex = 2
                slueAccTransfers.EditValue = Payment.AccountTransferId
            End If

        Catch exp As Exception
            ' A failure anywhere in loading leaves the form open with whatever was filled in so
            ' far.
            XtraMessageBox.Show(String.Format("{0} {1}", "خطایی رخ داده است:", exp.Message), "پیام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Shows only the picker for the chosen source. Index 1 also shows the tip and loads the
    ''' received-moneys list, but only while its DataSource is still Nothing, so the query runs at
    ''' most once per form.
    ''' </summary>
    Private Sub rdrgrpMoneySource_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rdrgrpMoneySource.SelectedIndexChanged
        Select Case rdrgrpMoneySource.SelectedIndex
            Case 0
                lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Case 1
                lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                If IsNothing(slueRecMoneys.Properties.DataSource) Then
                    Dim wait As New DevExpress.Utils.WaitDialogForm("لطفا منتظر بمانید...", "در حال بارگذاری")
                    Try
                        slueRecMoneys.Properties.DataSource = Zenrerix.Core.Access.Payments.ListPayments("مبلغ", "Payer", "ChequeNumber", "SrcAccount", "Bank", "Branch", "RealPaymentDate", False, "", "", ChequeStatus.All, False, "RecvDate", New ArrayList, "Bank", "RecvDate", "PayGroup",
                                                                          clsCommon.ActiveLayer.ConnectionString, 0, 0, False, True, "", "", "", "", "", True, False, "", True, True, Zenrerix.Core.PayMethods.None, False, False)
                    Finally
                        ' Finally closes the wait dialog even when ListPayments throws. The
                        ' exception itself still propagates out of the handler.
                        wait.Close()
                    End Try
                End If
            Case 2
                lciRecMoneys.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                lciAccTransfers.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciRecMoneyTip.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End Select
    End Sub

    ''' <summary>
    ''' Reloads the transfers for the selected account. With no selection, CInt of Nothing gives 0.
    ''' The wait dialog is closed on both the success and error paths.
    ''' </summary>
    Private Sub cmbAccounts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAccounts.SelectedIndexChanged
        Dim wait As DevExpress.Utils.WaitDialogForm = Nothing
        Try
            wait = New DevExpress.Utils.WaitDialogForm("لطفا منتظر بمانید...", "در حال بارگذاری")
            slueAccTransfers.Properties.DataSource = Zenrerix.Core.Access.AccountTransfer.List(clsCommon.ActiveLayer.ConnectionString, 0, CInt(cmbAccounts.EditValue))
            wait.Close()
        Catch ex As Exception
            If wait IsNot Nothing Then wait.Close()
            XtraMessageBox.Show(String.Format("{0} {1}", "خطایی رخ داده است:", ex.Message), "پیام خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Replaces PayKind codes with Persian labels in the lookup grid. Codes not listed keep their
    ''' raw text, and any error leaves the cell's default text.
    ''' </summary>
    Private Sub colPayKind_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles SearchLookUpEdit1View.CustomColumnDisplayText
        Try
            If e.Column.FieldName = "PayKind" Then
                Select Case e.Value
                    Case "Cash"
                        e.DisplayText = "پرداخت نقدی"
                    Case "Transfer"
                        e.DisplayText = "کارت به کارت"
                    Case "Cheque"
                        e.DisplayText = "پرداخت وجهی"
                    Case "GetPayment"
                        e.DisplayText = "دریافت وجه"
                    Case "External"
                        e.DisplayText = "پرداخت خارجی"
                    Case "ReceiveManualJournal"
                        e.DisplayText = "پرداختی"
                    Case "PayManualJournal"
                        e.DisplayText = "دریافتی"
                    Case "ChequeTransfer"
                        e.DisplayText = "انتقالی وجه"
                    Case "ReceiveChequeTransfer"
                        e.DisplayText = "انتقالی وجه"
                End Select
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Ellipsis button opens optAccountTransfer modally. Its result is ignored, and the
    ''' transfer list is always reloaded for the current account, so a transfer created there can be
    ''' picked right away.
    ''' </summary>
    Private Sub slueAccTransfers_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles slueAccTransfers.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
            Using frm = New optAccountTransfer()
                Dim dg As DialogResult = frm.ShowDialog()
            End Using
            Dim wait As New DevExpress.Utils.WaitDialogForm("لطفا منتظر بمانید...", "در حال بارگذاری")
            Try
                slueAccTransfers.Properties.DataSource = Zenrerix.Core.Access.AccountTransfer.List(clsCommon.ActiveLayer.ConnectionString, 0, CInt(cmbAccounts.EditValue))
            Finally
                wait.Close()
            End Try
        End If
    End Sub
End Class
