' Runs the payment and cost-division actions of the costs screen, where one grid lists costs and a
' second grid lists the payments of the focused cost. Each action reads the focused cost row,
' checks its IsSystematic, Divided or paid flags, opens a modal dialog and then reloads the cost
' grid, either through LoadData or by querying CostsAndPayments.GetCosts again. Dialog sizes are
' kept as "WidthXHeight" or "Maximized" strings in a per-user registry key, which the button
' handlers read and FormClosing writes. Focus is put back by row handle after each reload, so the
' same grid position stays focused.
Imports Zenrerix.Core
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access
Imports Microsoft.Win32
Imports Zenrerix.DALAccess.EntityClasses
Imports DevExpress.XtraBars


Partial Public Class optHazineha
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checked only by the systematics toggle handler; while it is True, toggle changes are neither
    ''' saved to settings nor followed by a reload.
    ''' </summary>
    Private handleCheckChanged As Boolean

    ''' <summary>
    ''' Turns stored codes into display text: each DiscardType code gets a fixed label, and a
    ''' ResidNo value is swapped for the ResidNo of the record that Payments.GetRecMoney returns.
    ''' Unknown codes and DBNull receipts keep their default text.
    ''' </summary>
    Private Sub grdviewPayments_CustomColumnDisplayText(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles grdviewPayments.CustomColumnDisplayText
        Try
            If e.Column.FieldName = "DiscardType" Then
                Select Case e.Value
                    Case "Discarded"
                        e.DisplayText = "رسید پرداختی حذف شده است"
                    Case "DiscardedForReceipt"
                        e.DisplayText = "مورد به منظور پرداخت مجدد به کاربر حذف شده است"
                    Case "DiscardedForEdit"
                        e.DisplayText = "اصلاح مبلغ پرداخت"
                    Case "AddToOtherPayment"
                        e.DisplayText = "تلفیق با یک پرداخت دیگر"
                    Case "CostDeleted"
                        e.DisplayText = "خود هزینه حذف شده است"
                    Case "Tahator"
                        e.DisplayText = "تهاتر هزینه"
                End Select
            End If

            ' Runs one database lookup for every cell painted in this column.
            If e.Column.FieldName = "ResidNo" Then
                If Not IsDBNull(e.Value) Then
                    e.DisplayText = Payments.GetRecMoney(e.Value, AppConnection.ConnectionString).ResidNo
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Blocks in-place editing on cost rows whose IsSystematic cell compares equal to "True".
    ''' </summary>
    Private Sub grdviewExpense_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles grdviewExpense.ShowingEditor
        If grdviewExpense.GetRowCellValue(grdviewExpense.FocusedRowHandle, colIsSystematic) = "True" Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Deletes the focused payment only after three gates in order: a systematic cost check, a Yes
    ''' answer to the confirmation, and a bartered-cost check.
    ''' </summary>
    Private Sub btnDeletePayment_Click(sender As System.Object, e As System.EventArgs) Handles btnDeletePayment.Click
        If IsNothing(grdviewPayments.GetFocusedRow()) Then
            Exit Sub
        End If

        ' A systematic cost's payment may be deleted only when the cost's kind equals the id
        ' stored in the PaymentsKindVahedDakhili setting; any other kind stops here with an error.
        If grdviewExpense.GetRowCellValue(grdviewExpense.FocusedRowHandle, colIsSystematic) = "True" Then
            Dim paymentsKind As Integer = CInt(A.l.SettingValue("PaymentsKindVahedDakhili", ""))
            If grdviewExpense.GetRowCellValue(grdviewExpense.FocusedRowHandle, colCostKindId) <> paymentsKind Then
                XtraMessageBox.Show("این پرداخت مربوط به دوره یا سازمان دیگری است، بنابراین حذف آن بدلیل طی نشدن رویه تهاتر ممکن نمی باشد.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
        End If

        ' Button3 (Cancel) is the default, so pressing Enter does not delete.
        If XtraMessageBox.Show("آیا مطمئن به حذف این پرداخت هستید؟", "توجه", Windows.Forms.MessageBoxButtons.YesNoCancel, Windows.Forms.MessageBoxIcon.Question, Windows.Forms.MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
            Try
                Dim paymentId As Integer = grdviewPayments.GetFocusedRowCellValue(colpaymentID)
                ' A positive return is the id of a bartered cost tied to this payment; it is shown
                ' in the message so that barter can be removed first.
                Dim costId As Integer = CostsAndPayments.BarteredCostPayment(paymentId, AppConnection.ConnectionString)
                If costId > 0 Then
                    XtraMessageBox.Show("این پرداخت مربوط به هزینه تهاتری است و امکان حذف وجود ندارد." + vbNewLine + "ابتدا عملیات ترهاتر هزینه را حذف کرده، سپس هزینه را حذف نمایید. شماره هزینه مرتبط : " + CStr(costId) + vbNewLine + "جهت یافتن مورد دلخواه از قسمت هزینه ها و پرداختیهای واحدها میتوانید استفاده نمایید.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                CostsAndPayments.DeletePayment(paymentId, userId, AppConnection.ConnectionString)
                ' The row handle is saved before LoadData rebinds the grid, then applied again
                ' afterwards.
                Dim focusedRowHandle As Integer = grdviewExpense.FocusedRowHandle
                LoadData()
                grdviewExpense.FocusedRowHandle = focusedRowHandle
            Catch ex As Exception
                Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Works only when exactly one cost row is selected. The paid flag is read from a fresh
    ''' CostEntity loaded from the database, not from the grid cell.
    ''' </summary>
    Private Sub btnPay_Click(sender As System.Object, e As System.EventArgs) Handles btnPay.Click
        If grdviewExpense.SelectedRowsCount = 1 Then
            Dim expid As Integer = grdviewExpense.GetFocusedRowCellValue("ExpID")
            Dim entity As CostEntity = CostsAndPayments.GetCostEntity(expid, AppConnection.ConnectionString)
            If Not entity.Paid Then
                Dim optHazinehAddPayment As New optHazinehAddPayment
                optHazinehAddPayment.expid = expid
                If optHazinehAddPayment.ShowDialog = DialogResult.Yes Then
                    Dim focusedRowHandle As Integer = grdviewExpense.FocusedRowHandle
                    LoadData()
                    grdviewExpense.FocusedRowHandle = focusedRowHandle
                End If
            Else
                Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("این مورد پرداخت شده است، لطفا مورد دیگری را انتخاب نمایید.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Reloads whatever the dialog returns, so payments saved before a cancel still show up.
    ''' </summary>
    Private Sub btnPayMultiple_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPayMultiple.ItemClick
        Try
            Dim optHazinehAddPaymentMulti As New optHazinehAddPaymentMulti
            Dim result As DialogResult = optHazinehAddPaymentMulti.ShowDialog
            LoadData()
        Catch ex As Exception
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the payment editor for the focused payment and passes on whether its cost is
    ''' systematic. On Yes it re-queries the costs directly instead of calling LoadData.
    ''' </summary>
    Private Sub btnEditPayment_Click(sender As System.Object, e As System.EventArgs) Handles btnEditPayment.Click
        Try
            If IsNothing(grdviewPayments.GetFocusedRow()) Then
                Exit Sub
            End If
            Dim EditPayment As New optHazinehEditPayment
            EditPayment.exppayid = grdviewPayments.GetFocusedRowCellValue(colpaymentID)
            If grdviewExpense.GetRowCellValue(grdviewExpense.FocusedRowHandle, colIsSystematic) = "True" Then
                EditPayment.IsSystematic = True
            End If
            If EditPayment.ShowDialog = Windows.Forms.DialogResult.Yes Then
                Dim focusedRowHandle As Integer = grdviewExpense.FocusedRowHandle
                ' Empty id lists are passed; the systematics argument follows the current toggle
                ' value and division status is Composed.
                _costs = CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), AppConnection.ConnectionString, CBool(BarToggleSwitchItemShowSystematics.EditValue), False, 0, "", "", 0, DivisionStatus.Composed)
                grdExpenses.DataSource = _costs
                grdviewExpense.FocusedRowHandle = focusedRowHandle
            End If
        Catch ex As Exception
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the divide-by-usage dialog for the focused cost. Systematic costs are refused. An
    ''' already divided cost shows a warning, but the dialog still opens with CanDevide set to
    ''' False, unlike the divide-by-parameter action, which exits.
    ''' </summary>
    Private Sub btnDevideCostByUsage_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevideCostByUsage.ItemClick
        If grdviewExpense.SelectedRowsCount > 0 Then
            ' A negative ExpID is skipped, so no dialog opens for it.
            If grdviewExpense.GetFocusedRowCellValue(colExpId) > -1 Then
                If grdviewExpense.GetRowCellValue(grdviewExpense.FocusedRowHandle, colIsSystematic) = "True" Then
                    Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("این ردیف توسط کارشناس حسابداری وارد شده است و امکان ویرایش آن توسط مسئول صندوق وجود نخواهد داشت.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim optHazinehDevideByUsage As New optHazinehDevideByUsage()
                If grdviewExpense.GetRowCellValue(grdviewExpense.FocusedRowHandle, colDivided) = "True" Then
                    XtraMessageBox.Show("این هزینه یکبار تقسیم شده است، تقسیم مجدد به منظور اصلاح صرفا توسط مسئول بانک اطلاعاتی انجام می پذیرد." + vbNewLine + "به هر حال سیستم اجازه تقسیم مجدد بدون پاکسازی هزینه های تولیدی حاصل از تقسیم قبلی را نمی دهد.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    optHazinehDevideByUsage.CanDevide = False
                End If

                Dim winSize As String
                ' CreateSubKey opens the key, or creates it when missing, so key is never Nothing
                ' here.
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("System\CurrentControlSet\Control\Zenrerix")
                    winSize = key.GetValue("FormOptHazineGozareshfrmDevideByParameter")
                End Using
                ' A missing value comes back as Nothing, which VB's string comparison treats as
                ' equal to "", so the designer size is kept. For "1024X768", Width is the part
                ' before "X" (1024) and Height the part after it (768).
                If winSize <> "Maximized" And winSize <> "" Then
                    optHazinehDevideByUsage.WindowState = FormWindowState.Normal
                    optHazinehDevideByUsage.Width = winSize.Substring(0, winSize.IndexOf("X"))
                    optHazinehDevideByUsage.Height = winSize.Substring(winSize.IndexOf("X") + 1)
                End If
                optHazinehDevideByUsage.CostId = grdviewExpense.GetFocusedRowCellValue(colExpId)
                Dim res As DialogResult = optHazinehDevideByUsage.ShowDialog()
                ' Reloads whatever the dialog returns.
                LoadData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as divide-by-usage, except an already divided cost ends the action instead of
    ''' opening a read-only dialog.
    ''' </summary>
    Private Sub btnDevideCostByParameter_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDevideCostByParameter.ItemClick
        If grdviewExpense.SelectedRowsCount > 0 Then
            If grdviewExpense.GetFocusedRowCellValue(colExpId) > -1 Then
                If grdviewExpense.GetRowCellValue(grdviewExpense.FocusedRowHandle, colIsSystematic) = "True" Then
                    Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("این ردیف توسط کارشناس حسابداری وارد شده است و امکان ویرایش آن توسط مسئول صندوق وجود نخواهد داشت.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                If grdviewExpense.GetRowCellValue(grdviewExpense.FocusedRowHandle, colDivided) = "True" Then
                    Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("این هزینه یکبار تقسیم شده است، تقسیم مجدد به منظور اصلاح صرفا توسط مسئول بانک اطلاعاتی انجام می پذیرد." + vbNewLine + "به هر حال سیستم اجازه تقسیم مجدد بدون پاکسازی هزینه های تولیدی حاصل از تقسیم قبلی را نمی دهد.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
                Dim optHazinehDevideByParameter As New optHazinehDevideByParameter()
                Dim winSize As String
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("System\CurrentControlSet\Control\Zenrerix")
                    ' The form's own FormClosing handler writes this value too, so this dialog
                    ' opens at this form's last saved size.
                    winSize = key.GetValue("FormOptHazineGozareshfrmDevideByParameter2")
                End Using
                If winSize <> "Maximized" And winSize <> "" Then
                    optHazinehDevideByParameter.WindowState = FormWindowState.Normal
                    optHazinehDevideByParameter.Width = winSize.Substring(0, winSize.IndexOf("X"))
                    optHazinehDevideByParameter.Height = winSize.Substring(winSize.IndexOf("X") + 1)
                End If
                optHazinehDevideByParameter.CostId = grdviewExpense.GetFocusedRowCellValue(colExpId)
                Dim res As DialogResult = optHazinehDevideByParameter.ShowDialog()
                LoadData()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the focused cost's payment history into the lower grid. The related-dues item is shown
    ''' only for a divided expense whose IsInjulusGenerated flag is False. Negative handles, such as
    ''' group rows, leave both unchanged.
    ''' </summary>
    Private Sub grdviewExpense_FocusedRowObjectChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles grdviewExpense.FocusedRowObjectChanged
        If e.FocusedRowHandle > -1 Then
            grdExpensePayments.DataSource = CostsAndPayments.GetExpensePaymentHistory(grdviewExpense.GetFocusedRowCellValue("ExpID"), AppConnection.ConnectionString)
            If grdviewExpense.GetFocusedRowCellValue("DividedExpense") = True And grdviewExpense.GetFocusedRowCellValue("IsInjulusGenerated") = False Then
                lciRelatedDues.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            Else
                lciRelatedDues.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If
        End If
    End Sub

    Private Sub grdviewExpense_RowCountChanged(sender As System.Object, e As System.EventArgs) Handles grdviewExpense.RowCountChanged
        ComputeCostRelatedData()
    End Sub

    ''' <summary>
    ''' Puts the unpaid remainder into the paid column's footer. For example, totals of 5000000 in
    ''' costs and 3200000 in payments give 1800000, shown as "1,800,000" after the label. The text
    ''' becomes the DisplayFormat itself, so it has no placeholder and is rebuilt on every row-count
    ''' change.
    ''' </summary>
    Private Sub ComputeCostRelatedData()
        Dim totalExpense As Double = colExpenseValue.SummaryItem.SummaryValue
        Dim totalPayment As Double = colPaidValue.SummaryItem.SummaryValue

        colPaid.SummaryItem.DisplayFormat = "مانده قابل پرداخت " + (totalExpense - totalPayment).ToString("n0")
    End Sub

    ''' <summary>
    ''' Saves this form's state under FormOptHazineGozareshfrmDevideByParameter2: "Maximized" when
    ''' maximized, otherwise for example "1200X800".
    ''' </summary>
    Private Sub frmOptHazineh_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("System\CurrentControlSet\Control\Zenrerix")
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("FormOptHazineGozareshfrmDevideByParameter2", "Maximized")
            Else
                key.SetValue("FormOptHazineGozareshfrmDevideByParameter2", String.Format("{0}X{1}", Me.Width, Me.Height))
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Opens the projects dialog at its saved size, then reloads the costs whatever the dialog
    ''' returns.
    ''' </summary>
    Private Sub btnProjects_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnProjects.ItemClick
        Dim optProjects As New optProjects
        Dim winSize As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("System\CurrentControlSet\Control\Zenrerix")
            winSize = key.GetValue("FormProjectsfrmAddProjectsRel")
        End Using
        If winSize <> "Maximized" And winSize <> "" Then
            optProjects.WindowState = FormWindowState.Normal
            optProjects.Width = winSize.Substring(0, winSize.IndexOf("X"))
            optProjects.Height = winSize.Substring(winSize.IndexOf("X") + 1)
        End If
        Dim result As DialogResult = optProjects.ShowDialog()
        LoadData()
    End Sub

    ''' <summary>
    ''' Saves the toggle as user setting PaymentsExpensesSettings2 ("1" or "0"), refreshes the
    ''' AllSettings cache so later reads see it, then reloads.
    ''' </summary>
    Private Sub BarToggleSwitchItemShowSystematics_CheckedChanged(sender As Object, e As EventArgs) Handles BarToggleSwitchItemShowSystematics.EditValueChanged
        If Not handleCheckChanged Then
            If BarToggleSwitchItemShowSystematics.EditValue = True Then
                Settings.SetSettingValue("PaymentsExpensesSettings2", "1", userId, AppConnection.ConnectionString)
            Else
                Settings.SetSettingValue("PaymentsExpensesSettings2", "0", userId, AppConnection.ConnectionString)
            End If
            AllSettings = Settings.GetAllSettingValues(AppConnection.ConnectionString)
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' Prints the payments grid of the focused cost. The title joins the cost id, the cost type's
    ''' display text, YearMonth and the value with thousands separators; in the heading, argument
    ''' {1} (the title) comes before the line break {0}.
    ''' </summary>
    Private Sub btnPrintCostAndPayments_Click(sender As Object, e As EventArgs) Handles btnPrintCostAndPayments.Click
        If Not IsNothing(grdviewExpense.GetFocusedRow()) Then
            Dim title As String = String.Format("شناسه هزینه : {0} - {1} - {2} - {3:n0} تومان", grdviewExpense.GetFocusedRowCellValue(colExpId), grdviewExpense.GetFocusedRowCellDisplayText(colExpenseTypeId), grdviewExpense.GetFocusedRowCellValue(colYearMonth), Convert.ToDouble(grdviewExpense.GetFocusedRowCellValue(colExpenseValue)))
            A.l.ShowPrintPreview(grdExpensePayments, String.Format("گزارش پرداختیهای هزینه {1} {0}", vbNewLine, title), 100, True)
        End If
    End Sub

    ''' <summary>
    ''' Barters the focused cost against a loan. It needs a PersonID on the row and IsTahator False;
    ''' after OK it re-queries the costs with the same arguments as the payment editor.
    ''' </summary>
    Private Sub btnTahatorWithLoan_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnTahatorWithLoan.ItemClick
        If IsDBNull(grdviewExpense.GetFocusedRowCellValue("PersonID")) Then
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("انتخاب یک مورد از دیون قابل پرداخت وصول نشده مربوطه و تعیین وام معوقه میبایست حتما از طریق منوی وامها -> تعرفه وامهای اعطایی انجام پذیرد.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        If grdviewExpense.GetFocusedRowCellValue("IsTahator") = False Then
            Dim optGrantedLoanTahatorWithCost As New optGrantedLoanTahatorWithCost
            optGrantedLoanTahatorWithCost.PersonId = grdviewExpense.GetFocusedRowCellValue("PersonID")
            optGrantedLoanTahatorWithCost.CostId = grdviewExpense.GetFocusedRowCellValue("ExpID")
            If optGrantedLoanTahatorWithCost.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim focusedRowHandle As Integer = grdviewExpense.FocusedRowHandle
                _costs = CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), AppConnection.ConnectionString, CBool(BarToggleSwitchItemShowSystematics.EditValue), False, 0, "", "", 0, DivisionStatus.Composed)
                grdExpenses.DataSource = _costs
                grdviewExpense.FocusedRowHandle = focusedRowHandle
            End If
        Else
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("این مورد پرداخت شده است، لطفا مورد دیگری را انتخاب نمایید.", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    ''' <summary>
    ''' Forwards to the edit button, so its checks apply to double-clicks as well.
    ''' </summary>
    Private Sub grdviewExpense_DoubleClick(sender As Object, e As EventArgs) Handles grdviewExpense.DoubleClick
        btnEdit.PerformClick()
    End Sub

    ''' <summary>
    ''' Forwards to the edit-payment button, which exits if no payment row is focused.
    ''' </summary>
    Private Sub grdExpensePayments_DoubleClick(sender As Object, e As EventArgs) Handles grdExpensePayments.DoubleClick
        btnEditPayment.PerformClick()
    End Sub

    ''' <summary>
    ''' Opens the related-dues dialog for the focused cost. Unlike the other dialogs, it opens
    ''' maximized when no size is saved, and no reload follows.
    ''' </summary>
    Private Sub btnRelatedDues_Click(sender As Object, e As EventArgs) Handles btnRelatedDues.Click
        Try
            If grdviewExpense.SelectedRowsCount > 0 Then
                Dim optCostRelatedDues As New optCostRelatedDues
                If grdviewExpense.GetFocusedRowCellValue(colExpId) > -1 Then
                    optCostRelatedDues.CostId = grdviewExpense.GetFocusedRowCellValue(colExpId)

                    Dim winSize As String
                    Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("System\CurrentControlSet\Control\Zenrerix")
                        winSize = key.GetValue("costRelatedDuesfrmcostRelatedDues")
                    End Using
                    If winSize <> "Maximized" And winSize <> "" Then
                        optCostRelatedDues.WindowState = FormWindowState.Normal
                        optCostRelatedDues.Width = winSize.Substring(0, winSize.IndexOf("X"))
                        optCostRelatedDues.Height = winSize.Substring(winSize.IndexOf("X") + 1)
                    Else
                        optCostRelatedDues.WindowState = FormWindowState.Maximized
                    End If

                    Dim res As DialogResult = optCostRelatedDues.ShowDialog()
                End If
            End If
        Catch ex As Exception
            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(ex.Message, "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
