' Lists extra transactions in a grid and lets the user add, edit, delete, convert and print them,
' including a receipt for the focused row. LoadData fills the shared dtExtraCostList table and
' binds it to the grid. The load handler fills the account lookup first and then calls LoadData,
' and each change (a delete, or an add, edit or convert dialog returning Yes) calls it again to
' refresh. A row counts as a deposit when its withdraw amount is DBNull and as a withdrawal
' otherwise, and this test picks both the delete call and the receipt layout. On closing, either
' the maximized marker or the width and height are written to the current user's registry.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.Reports

Public Class optExtraTransactions

    ''' <summary>
    ''' Holds the last table returned by ExtraTransactions.List and is the grid's data source; each
    ''' successful LoadData call replaces it.
    ''' </summary>
    Dim dtExtraCostList As DataTable

    Private Sub optExtraTransactions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'save form size and state to registery
        If Me.WindowState = FormWindowState.Maximized Then
            ' Both branches write the same value name, so one entry holds either the maximized
            ' marker or a "width,height" string such as "800,600". CreateSubKey opens the key, or
            ' creates it if it is absent.
            Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(FrmRegValueName)
                key.SetValue("optExtraTransactions", FrmStateIsMaximized)
            End Using
        Else
            Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(FrmRegValueName)
                key.SetValue("optExtraTransactions", String.Format("{0},{1}", Me.Width, Me.Height))
            End Using
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub optExtraTransactions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The auto-filter row is shown only when this setting equals AutoFilterRowOn.
        If GetSettingValue(MySettings.AutoFilterRow, MySettings.AutoFilterRowOff) = SettingsEnum.AutoFilterRowOn Then
            grdviewTransactions.OptionsView.ShowAutoFilterRow = True
        Else
            grdviewTransactions.OptionsView.ShowAutoFilterRow = False
        End If

        ' The account items go into the lookup repository before LoadData binds the grid, so the
        ' account column can match ids against them.
        Dim accountList As List(Of Account) = Accounts.GetAccounts(MainConnection.ConnectionString, False)
        For j As Integer = 0 To accountList.Count - 1
            ' Each account becomes one combo item: Description is the text shown and Value is the
            ' Id that is compared with the grid cell.
            Dim cboitem As New ImageComboBoxItem
            cboitem.Description = accountList(j).Name
            cboitem.Value = accountList(j).Id
            RepositoryItemImageComboBoxAccounts.Items.Add(cboitem)
        Next

        LoadData()

    End Sub
    ''' <summary>
    ''' Reloads all rows and rebinds them, and BestFitColumns sizes the columns to the new content.
    ''' If List throws, the error is shown and the grid keeps its previous data source.
    ''' </summary>
    Public Sub LoadData()
        'load transactions

        Try
            dtExtraCostList = ExtraTransactions.List(MainConnection.ConnectionString)
            grdTransactions.DataSource = dtExtraCostList
            grdviewTransactions.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(WriteErrorMessage, ErrorMsg, ex.Message), ErrorCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnPrintList_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintList.ItemClick
        ' Passes the grid control itself, so the preview shows the list as it is currently
        ' displayed, with ReportCaption as its title.
        A.l.ShowPrintPreview(grdTransactions, ReportCaption, 100, True)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        ' Stops early when no row is focused, for example when the grid is empty.
        If IsNothing(grdviewTransactions.GetFocusedRow) Then Exit Sub

        ' Only an explicit Yes goes on; No, Cancel or closing the box all exit.
        If XtraMessageBox.Show(txtDeleteText, AreYouSureCaption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) <> Windows.Forms.DialogResult.Yes Then Exit Sub

        If IsDBNull(grdviewTransactions.GetFocusedRowCellValue(colWithdrawAmount)) Then
            Try
                ' A deposit that is used in an expense payment needs a second confirmation. Its
                ' default button is the third one (Cancel), so pressing Enter aborts the delete.
                If ExtraTransactions.UsedInExpensePayment(grdviewTransactions.GetFocusedRowCellValue(colID), MainConnection.ConnectionString) Then
                    If XtraMessageBox.Show(txtDeleteTextExpensePayed, txtDeleteTextExpensePayedCaption, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) <> Windows.Forms.DialogResult.Yes Then Exit Sub
                End If
                ' The usage check and the deposit delete share one Try, so a failure in either
                ' shows the error and then still falls through to the reload.
                Dim Result = ExtraTransactions.DeleteDeposit(grdviewTransactions.GetFocusedRowCellValue(colID), MyDocumentsPath, A.k.UserId, MainConnection.ConnectionString)
            Catch ex As Exception
                'show error messagebox which contains details of the exception and occured error
                XtraMessageBox.Show(String.Format(WriteErrorMessage, ErrorMsg, ex.Message), ErrorCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        Else
            ' The withdrawal delete has no surrounding Try, so an exception here leaves the
            ' handler before the reload runs.
            ExtraTransactions.DeleteWithdraw(grdviewTransactions.GetFocusedRowCellValue(colID), MyDocumentsPath, A.k.UserId, MainConnection.ConnectionString)
        End If
        ' Runs after either delete path, so the grid drops the removed row.
        LoadData()
    End Sub

    Private Sub btnDocuments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDocuments.Click
        ' Shows the demo-version notice instead of opening documents.
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnAddTransaction_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddTransaction.ItemClick
        Using frm As New optExtraTransactionsAddEdit()
            ' Reloads only when the dialog returns Yes; any other result leaves the grid
            ' unchanged.
            If frm.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                LoadData()
            End If
        End Using
    End Sub

    Private Sub btnPrintResid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintResid.Click
        If IsNothing(grdviewTransactions.GetFocusedRow) Then Exit Sub
        If IsDBNull(grdviewTransactions.GetFocusedRowCellValue(colWithdrawAmount)) Then
            ' Deposits: the row's RecMoney id is passed to ListPayments as a one-element list. The
            ' resulting payment table feeds ResidDaryaftVajh together with the form file under
            ' MyDocumentsPath.
            Dim recMoneyIds As New ArrayList
            recMoneyIds.Add(grdviewTransactions.GetFocusedRowCellValue(colRecMoney))
            Dim dtPayment As DataTable = Zenrerix.Core.Access.Payments.ListPayments("", "", "", "", "", "", "", True, "", "", Zenrerix.Core.ChequeStatus.All, True,
                                                   "", recMoneyIds, "", "", "", MainConnection.ConnectionString, 0, 0, True, False, "", "", "", "", "", False, True, "", True, True, Zenrerix.Core.PayMethods.All, False, False)
            PrintReports.ResidDaryaftVajh(dtPayment, MyDocumentsPath & FrxResidDaryaftVajhPath, MainConnection.ConnectionString, "")
        Else
            ' Withdrawals: a one-row ResidHazinehhaDataSet is built by hand from the focused row
            ' and its expense payment history. The expense detail cell must hold a number, because
            ' a DBNull value fails the Integer conversion.
            Dim extraExpense As Integer = grdviewTransactions.GetFocusedRowCellValue(colExpenseDetail)
            Dim resid As New ResidHazinehhaDataSet()
            ' Clearing first guarantees that the report sees exactly one row.
            resid.Tables(0).Rows.Clear()
            Dim row1 As DataRow = resid.Tables(0).NewRow()
            row1("expenseID") = extraExpense
            row1("PaydTo") = GetSettingValue("label.details", "")
            ' Logo is set only when the file exists and can be read. A read error leaves it
            ' Nothing instead of stopping the print.
            If IO.File.Exists(MyDocumentsPath & FrxResidDaryaftVajhPath) Then
                Try
                    row1("Logo") = IO.File.ReadAllBytes(MyDocumentsPath & FrxResidDaryaftVajhPath)
                Catch ex As Exception
                    row1("Logo") = Nothing
                End Try

            End If
            row1("LogoTitle") = GetSettingValue("label.expensesSalary_print_LogoText", "")
            row1("CreateDate") = grdviewTransactions.GetFocusedRowCellValue(colTransDate)
            row1("CostTotalAmount") = grdviewTransactions.GetFocusedRowCellValue(colWithdrawAmount)
            ' The same withdraw amount fills several report fields. This one holds the amount
            ' spelled out in Farsi words, followed by a label key.
            row1("totalAmount") = HumanReadableInteger.NumberToString(grdviewTransactions.GetFocusedRowCellValue(colWithdrawAmount), Core.Language.Farsi) & " label.monnavar"
            row1("CostsSumAmount") = grdviewTransactions.GetFocusedRowCellValue(colWithdrawAmount)


            row1("Counts") = "Pcs"


            row1("CostDescription") = grdviewTransactions.GetFocusedRowCellDisplayText(colDescription)
            row1("transsalaryamount") = grdviewTransactions.GetFocusedRowCellValue(colWithdrawAmount)
            row1("totaldiscountamount") = 0
            row1("CostPayCreateDate") = grdviewTransactions.GetFocusedRowCellDisplayText(colTransDate)
            Dim paymentdt As DataTable = CostsAndPayments.GetExpensePaymentHistory(extraExpense, MainConnection.ConnectionString)


            ' Only the first history row is used, and Rows(0) raises an exception if the expense
            ' has no payment history. The stored pay method text is parsed to PayMethods. A method
            ' not listed below leaves PayMethod unset, and text that is not an enum name makes
            ' Parse fail.
            Select Case CType([Enum].Parse(GetType(Zenrerix.Core.PayMethods), CStr(paymentdt.Rows(0)(PayMethodColumnName))), Zenrerix.Core.PayMethods)
                Case Core.PayMethods.BankTransfer
                    row1("PayMethod") = "label.BankTransferPayMethodText"
                Case Core.PayMethods.Cheque
                    row1("PayMethod") = "label.Cheque"
                Case Core.PayMethods.Deposit
                    row1("PayMethod") = "label.Deposit"
                Case Core.PayMethods.PayGateway
                    row1("PayMethod") = "label.payGateway"
            End Select

            ' Each block that follows appends to PayMethod only when its column is neither DBNull
            ' nor empty. For a cheque paid from an account, the text grows in this order: method,
            ' code, account name, then cheque number and date.
            If Not IsDBNull(paymentdt.Rows(0)(AccountCodeColumnName)) Then
                If paymentdt.Rows(0)(AccountCodeColumnName).ToString <> "" Then
                    row1("PayMethod") &= " label.code" & paymentdt.Rows(0)(AccountCodeColumnName)
                End If
            End If
            If Not IsDBNull(paymentdt.Rows(0)("AccountID")) Then
                If paymentdt.Rows(0)("AccountID").ToString <> "" Then
                    row1("PayMethod") &= " label.From " & Accounts.GetName(paymentdt.Rows(0)("AccountID"), MainConnection.ConnectionString)
                End If
            End If
            If Not IsDBNull(paymentdt.Rows(0)(ChequeIDColumn)) Then
                If paymentdt.Rows(0)(ChequeIDColumn).ToString <> "" Then
                    ' The cheque id is converted to Int32 before the lookup. The number and date
                    ' are then added to the text next to their label keys.
                    Dim ischeque As Zenrerix.DALAccess.EntityClasses.IssuedChequeEntity = Zenrerix.Core.Access.IssuedCheques.GetIssuedCheque(Convert.ToInt32(paymentdt.Rows(0)(ChequeIDColumn)), MainConnection.ConnectionString)
                    row1("PayMethod") &= " label.chequenumber " & ischeque.Number & " label.date " & ischeque.ChequeDate
                End If
            End If

            If Not IsDBNull(paymentdt.Rows(0)("RecMoneyID")) Then
                If paymentdt.Rows(0)("RecMoneyID").ToString <> "" Then
                    Dim RecMoneyIDs As New ArrayList
                    RecMoneyIDs.Add(paymentdt.Rows(0)("RecMoneyID"))
                    ' This ListPayments call differs from the deposit one only in the eighth and
                    ' twelfth arguments, which are False here. Rows(0) assumes that the linked
                    ' record is found.
                    Dim Moneydr As DataRow = Zenrerix.Core.Access.Payments.ListPayments("", "", "", "", "", "", "", False, "", "", Zenrerix.Core.ChequeStatus.All, False,
                                                   "", RecMoneyIDs, "", "", "", MainConnection.ConnectionString, 0, 0, True, False, "", "", "", "", "", False, True, "", True, True, Zenrerix.Core.PayMethods.All, False, False).Rows(0)
                    If Not IsDBNull(Moneydr(ChequeIDColumn)) Then
                        ' When the linked record carries a cheque, PayMethod is replaced rather
                        ' than appended. The new text holds its Name, cheque number, date and bank
                        ' name, so the code, account and issued-cheque parts built above are
                        ' dropped.
                        row1("PayMethod") = " " & Moneydr("Name") & " label.chequenumber " & Moneydr(ChequeNumberColumn) & " label.date " & Moneydr(ChequeDateColumn) & " - " & Moneydr(ChequeBankNameColumn)
                    End If

                End If
            End If

            ' costtext is stamped with the current moment as a Persian date-time string, not with
            ' the transaction date.
            row1("costtext") = Zenrerix.Core.PersianTools.GetPersianDateTime(Now)

            resid.Tables(0).Rows.Add(row1)

            Dim OrderReport As ResidHazineh
            ' The layout comes from the configured file only when the setting is exactly the
            ' string "True". Otherwise the built-in ResidHazineh class is used.
            If A.l.SettingValue(DataNames.FormsPrnUseFormFile, "False") = "True" Then
                OrderReport = XtraReport.FromFile(A.l.SettingValue(DataNames.FormsPrnFormFileName, ""), True)
            Else
                OrderReport = New ResidHazineh
            End If

            OrderReport.DataSource = resid
            Using printTool As New ReportPrintTool(OrderReport)
                ' CreateDocument(False) builds the pages before the preview opens, and the preview
                ' dialog blocks until it is closed. Only after that is the report disposed.
                printTool.Report.CreateDocument(False)
                printTool.ShowPreviewDialog()
            End Using
            OrderReport.Dispose()
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If IsNothing(grdviewTransactions.GetFocusedRow) Then Exit Sub

        Using frm As New optExtraTransactionsAddEdit()
            ' Setting TransactionID before ShowDialog hands the focused row's ID to the dialog;
            ' the add handler leaves it unset.
            frm.TransactionID = grdviewTransactions.GetFocusedRowCellValue(colID)
            If frm.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                LoadData()
            End If
        End Using
    End Sub

    Private Sub grdviewTransactions_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdviewTransactions.DoubleClick
        ' Double-click reuses the Edit button's handler, including its check for no focused row.
        btnEdit.PerformClick()
    End Sub

    Private Sub grdviewTransactions_FocusedRowObjectChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles grdviewTransactions.FocusedRowObjectChanged
        Try
            If IsNothing(grdviewTransactions.GetFocusedRow) Then Exit Sub
            ' The two convert items are mutually exclusive. A row with no deposit amount shows
            ' only convert-to-cost, and any other row shows only convert-to-RecMoney. With no
            ' focused row, both keep their current visibility.
            If IsDBNull(grdviewTransactions.GetFocusedRowCellValue(colDepositAmount)) Then
                lciConvertToCost.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciConvertToRecMoney.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Else
                lciConvertToRecMoney.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                lciConvertToCost.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            End If

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(WriteErrorMessage, ErrorMsg, ex.Message), ErrorCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnConvertToRecMoney_Click(sender As Object, e As EventArgs) Handles btnConvertToRecMoney.Click
        Try
            If IsNothing(grdviewTransactions.GetFocusedRow) Then Exit Sub
            Using frm As New optExtraTransactionsConvert()
                ' Both convert handlers pass only the transaction ID to the same dialog, so no
                ' direction is given to it here.
                frm.TransactionID = grdviewTransactions.GetFocusedRowCellValue(colID)
                If frm.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                    LoadData()
                End If
            End Using

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(WriteErrorMessage, ErrorMsg, ex.Message), ErrorCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnConvertToCost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvertToCost.Click
        Try
            If IsNothing(grdviewTransactions.GetFocusedRow) Then Exit Sub
            Using frm As New optExtraTransactionsConvert()
                ' Any failure while opening the dialog or reloading is shown in the error box, and
                ' the grid keeps its previous data.
                frm.TransactionID = grdviewTransactions.GetFocusedRowCellValue(colID)
                If frm.ShowDialog() = Windows.Forms.DialogResult.Yes Then
                    LoadData()
                End If
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(WriteErrorMessage, ErrorMsg, ex.Message), ErrorCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
