' Handles the toolbar and grid events of the expenses form: deleting, validating, batch-saving and
' printing cost rows, and opening the add, search and recurring-cost dialogs. Edits made in
' grdviewExpense are read back from the _costs table by row state and sent in one
' CostsAndPayments.BatchUpdate call. Deleting runs a chain of checks and confirmations before
' CostsAndPayments.DeleteCost. A successful delete, a Yes result from the add dialog and the
' closing of the recurring-cost dialog each end with LoadData to refresh the grid. The Load
' handler fills the group and account lookups and applies stored view settings before its own
' LoadData call, and the receipt print combines the focused expense row with the focused payment
' row into a one-row dataset for the report.
Imports Zenrerix.DALAccess.FactoryClasses
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.DALAccess.EntityClasses

Imports Zenrerix.Core.Access
Imports Microsoft.Win32
Imports System.IO

Imports Zenrerix.Reports
Imports DevExpress.XtraReports.UI

Imports Zenrerix.Core
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public Class optHazineha
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Cost rows behind the expense grid; btnSaveChanges scans them by RowState, so only rows in
    ''' the Modified state are saved, and an empty table makes saving do nothing.
    ''' </summary>
    Private _costs As DataTable
    Private isLoading As Boolean

    ''' <summary>
    ''' Deletion stops at the first check that fails: systematic rows are refused outright, then the
    ''' user must answer Yes, then costs used for an account transfer are refused, costs included in
    ''' charges need a second Yes, and costs with a positive bartered result are refused. Nothing
    ''' happens when no expense row is focused.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If Not IsNothing(grdviewExpense.GetFocusedRow) Then

            If grdviewExpense.GetRowCellValue(grdviewExpense.FocusedRowHandle, colIsSystematic) = True Then
                XtraMessageBox.Show(Messages.Message20, Captions.Caption13, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            Dim Result As DialogResult = XtraMessageBox.Show(Messages.QuestionMessage10, Captions.Caption6, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            If Result <> Windows.Forms.DialogResult.Yes Then
                Return
            End If
            Dim Id As Integer = grdviewExpense.GetFocusedRowCellValue(colExpId)
            If CostsAndPayments.IsForAccountTransfer(Id, ConnectionString) Then
                XtraMessageBox.Show(Messages.Message73, Captions.Caption13, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return
            End If

            If CostsAndPayments.IncludedInCharges(Id, ConnectionString) Then
                ' Button3 makes Cancel the default, so pressing Enter on this second warning keeps
                ' the cost.
                Result = XtraMessageBox.Show(Messages.Question33, Captions.Caption6, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button3)
                If Result <> Windows.Forms.DialogResult.Yes Then
                    Return
                End If
            End If


            ' A positive result, for example 2, is shown between Message27 and Message29 and the
            ' delete is abandoned; 0 or less lets it continue.
            Dim PossiblyBarterCost As Integer = CostsAndPayments.BarteredCost(Id, ConnectionString)
            If PossiblyBarterCost > 0 Then

                Result = XtraMessageBox.Show(Messages.Message27 & CStr(PossiblyBarterCost) & Messages.Message29, Captions.Caption13, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return
            End If

            Try
                ' Only an exception leads to the error message; whenever DeleteCost returns, the
                ' flyout popup is shown and LoadData refreshes the grid.
                Dim x As Boolean = CostsAndPayments.DeleteCost(Id, buildingDir, A.k.UserId, ConnectionString)
                FlyoutPanel1.ShowPopup()
                LoadData()
            Catch ex As Exception
                ' The format puts Enter twice between the two texts, giving Message6, a blank
                ' line, then the exception message.
                XtraMessageBox.Show(String.Format("{1}{0}{0}{2}", Enter, Messages.Message6, ex.Message), Messages.MessageTitle1, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

            End Try
        End If
    End Sub

    Private Sub btnDocuments_Click(sender As Object, e As EventArgs) Handles btnDocuments.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()

    End Sub

    ''' <summary>
    ''' Row-level check run when the user leaves an edited row; the two checks are independent, so a
    ''' row missing both year-month and amount is marked invalid with an error on each of those
    ''' columns.
    ''' </summary>
    Private Sub grdviewExpense_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles grdviewExpense.ValidateRow

        If IsDBNull(grdviewExpense.GetRowCellValue(e.RowHandle, colYearMonth)) Then
            e.Valid = False
            grdviewExpense.SetColumnError(colYearMonth, Messages.Message30)
        End If

        If IsDBNull(grdviewExpense.GetRowCellValue(e.RowHandle, colExpenseValue)) Then
            e.Valid = False
            grdviewExpense.SetColumnError(colExpenseValue, Messages.Message24)
        End If

    End Sub

    ''' <summary>
    ''' Cell-level check: any non-null value whose text is non-empty is accepted at once; an empty,
    ''' Nothing or DBNull value is refused only in the year-month and amount columns and accepted in
    ''' every other column.
    ''' </summary>
    Private Sub grdviewExpense_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles grdviewExpense.ValidatingEditor

        If Not IsDBNull(e.Value) AndAlso e.Value IsNot Nothing Then
            If e.Value.ToString.Length > 0 Then
                Return
            End If
        End If

        Select Case grdviewExpense.FocusedColumn.Name
            Case colYearMonth.Name
                e.Valid = False
                e.ErrorText = Messages.Message30

            Case colExpenseValue.Name
                e.Valid = False
                e.ErrorText = Messages.Message24

        End Select

    End Sub

    ''' <summary>
    ''' Builds a one-row ResidHazinehhaDataSet from the focused expense row and the focused payment
    ''' row and shows it in a preview. It returns without printing when no payment row is focused;
    ''' the expense fields come from whichever expense row is focused.
    ''' </summary>
    Private Sub btnPrintResid_Click(sender As Object, e As EventArgs) Handles btnPrintResid.Click

        Dim ExpId As Integer
        If IsNothing(grdviewPayments.GetFocusedRow) Then
            Return
        End If
        ExpId = grdviewExpense.GetFocusedRowCellValue(colExpId)

        Dim DS As New ResidHazinehhaDataSet
        DS.Tables(0).Rows.Clear()
        Dim DR As DataRow = DS.Tables(0).NewRow
        DR(ReportResidHazineha.ExpId) = ExpId
        DR(ReportResidHazineha.System) = A.l.SettingValue(Captions.Caption15, "")
        ' The icon is optional: if the file is missing the column stays unset, and if reading
        ' fails it is set to Nothing, so the receipt is still produced.
        If File.Exists(buildingDir & DocsIcon) Then

            Try
                DR(ReportResidHazineha.Icon) = File.ReadAllBytes(buildingDir & DocsIcon)
            Catch ex As Exception
                DR(ReportResidHazineha.Icon) = Nothing
            End Try

        End If

        ' For a group id above 1, Marks6 and the group's display name are appended to the system
        ' text; DBNull or an id of 1 or less leaves it unchanged.
        If Not IsDBNull(grdviewExpense.GetFocusedRowCellValue(colGroupId)) Then

            If grdviewExpense.GetFocusedRowCellValue(colGroupId) > 1 Then
                DR(ReportResidHazineha.System) += Marks6 & grdviewExpense.GetFocusedRowCellDisplayText(colGroupId)
            End If

        End If

        DR(ReportResidHazineha.PageTitle) = A.l.SettingValue("LSTitResidCosts", "")
        DR(ReportResidHazineha.YearMonth) = grdviewExpense.GetFocusedRowCellValue(colYearMonth)
        DR(ReportResidHazineha.Value) = grdviewExpense.GetFocusedRowCellValue(colExpenseValue)
        ' The amount is written out in Farsi words by HumanReadableInteger.NumberToString and
        ' followed by Marks5.
        DR(ReportResidHazineha.ValueHReadable) = HumanReadableInteger.NumberToString(grdviewExpense.GetFocusedRowCellValue(colExpenseValue), Language.Farsi) & Marks5
        DR(ReportResidHazineha.PaidValue) = grdviewExpense.GetFocusedRowCellValue(colPaidValue)
        DR(ReportResidHazineha.ExpenseKind) = grdviewExpense.GetFocusedRowCellDisplayText(colExpenseTypeId)
        DR(ReportResidHazineha.Comment) = grdviewExpense.GetFocusedRowCellDisplayText(colComment)

        ' The payment comment is appended to the expense comment with Enter between them only when
        ' the expense comment is not empty, so the result never starts with a line break.
        If grdviewPayments.GetFocusedRowCellDisplayText(grdPaymentComment).Length > 0 Then
            If DR(ReportResidHazineha.Comment).ToString.Length > 0 Then
                DR(ReportResidHazineha.Comment) &= Enter
            End If
            DR(ReportResidHazineha.Comment) &= grdviewPayments.GetFocusedRowCellDisplayText(grdPaymentComment)
        End If

        DR(ReportResidHazineha.Contractor) = grdviewExpense.GetFocusedRowCellDisplayText(colContractor)
        DR(ReportResidHazineha.PaymentValue) = grdviewPayments.GetFocusedRowCellValue(colPaymentAmount)
        ' Remaining value is amount minus paid, e.g. an amount of 5,000,000 with 2,000,000 paid
        ' gives 3,000,000.
        DR(ReportResidHazineha.RemainValue) = grdviewExpense.GetFocusedRowCellValue(colExpenseValue) - grdviewExpense.GetFocusedRowCellValue(colPaidValue)
        DR(ReportResidHazineha.PaymentDate) = grdviewPayments.GetFocusedRowCellDisplayText(colPaymentDate)
        DR(ReportResidHazineha.PaymentMethod) = grdviewPayments.GetFocusedRowCellDisplayText(colPaymentKind)

        ' The payment method text grows in order: kind, then reference id after Marks8, account
        ' after Marks9 and cheque after Marks10, each added only when its display text is not
        ' empty.
        If Not IsNothing(grdviewPayments.GetFocusedRowCellDisplayText(colPaymentReferenceId)) Then
            If Not grdviewPayments.GetFocusedRowCellDisplayText(colPaymentReferenceId) = "" Then
                DR(ReportResidHazineha.PaymentMethod) &= Marks8 & grdviewPayments.GetFocusedRowCellDisplayText(colPaymentReferenceId)
            End If

        End If

        If Not IsNothing(grdviewPayments.GetFocusedRowCellValue(grdPaymentAccountId)) Then
            If Not grdviewPayments.GetFocusedRowCellDisplayText(grdPaymentAccountId) = "" Then
                DR(ReportResidHazineha.PaymentMethod) &= Marks9 & grdviewPayments.GetFocusedRowCellDisplayText(grdPaymentAccountId)
            End If

        End If

        If Not IsNothing(grdviewPayments.GetFocusedRowCellValue(grdPaymentChequeId)) Then
            If Not grdviewPayments.GetFocusedRowCellDisplayText(grdPaymentChequeId) = "" Then
                DR(ReportResidHazineha.PaymentMethod) &= Marks10 & grdviewPayments.GetFocusedRowCellDisplayText(grdPaymentChequeId)
            End If

        End If

        ' For a received-money link, the payment is looked up by that single id passed in the
        ' list; Rows(0) requires the query to return at least one row.
        If Not IsNothing(grdviewPayments.GetFocusedRowCellValue(grdRecMoney)) Then
            If Not grdviewPayments.GetFocusedRowCellDisplayText(grdRecMoney) = "" Then
                Dim ReqMoneyListId As New ArrayList

                ReqMoneyListId.Add(grdviewPayments.GetFocusedRowCellValue(grdRecMoney))
                Dim recep As DataRow = Payments.ListPayments("", "", "", "", "", "", "", False, "", "", ChequeStatus.Selected, False, "", ReqMoneyListId, "", "", "", ConnectionString, 0, 0, True, False, "", "", "", "", "", False, True, "", True, True, PayMethods.Selected, False, False).Rows(0)

                ' When that payment has a receipt number, the method text built above is replaced,
                ' not extended, by company name, national code, economic code and address.
                If Not IsDBNull(recep(Payments.ReceiptNo)) Then
                    DR(ReportResidHazineha.PaymentMethod) = Marks11 & recep(Payments.CompanyName) & Enter & Marks12 & recep(Payments.NationalCode) & Enter & Marks13 & recep(Payments.EconomicCode) & Marks14 & recep(Payments.Address)
                End If

            End If

        End If
        DR(ReportResidHazineha.ReportDate) = PersianTools.GetPersianDateTime(Now)
        DS.Tables(0).Rows.Add(DR)

        Dim rpt As ResidHazineh
        ' When the SysLanguage lookup gives "fa", which is also the default passed in, the layout
        ' is loaded from the path returned for ReportsDir; any other language uses the compiled
        ' ResidHazineh.
        If A.l.SettingValue(SysLanguage, "fa") = "fa" Then
            rpt = XtraReport.FromFile(A.l.SettingValue(ReportsDir, ""), True)
        Else
            rpt = New ResidHazineh
        End If
        rpt.DataSource = DS

        Dim ReportPrintTool1 As New ReportPrintTool(rpt)
        ' Passing False builds the pages before the preview dialog opens rather than in the
        ' background.
        ReportPrintTool1.Report.CreateDocument(False)
        ReportPrintTool1.ShowPreviewDialog()
    End Sub

    ''' <summary>
    ''' The grid is reloaded only when the add dialog closes with Yes; any other result leaves it as
    ''' it is.
    ''' </summary>
    Private Sub btnAddExpense_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAddExpense.ItemClick
        Dim frmAdditionalFee As New optHazinehAdd
        Dim Result As DialogResult = frmAdditionalFee.ShowDialog
        If Result = Windows.Forms.DialogResult.Yes Then
            LoadData()
        End If
    End Sub

    Private Sub btnSearch_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSearch.ItemClick
        Dim FormSearch As New rptHazineh
        Dim regKey As RegistryKey
        Dim sWidth, sHeight, command As String

        ' CreateSubKey opens the key or creates it if absent. A stored size other than
        ' FormSearchDefaultSize or empty is split at the first MarkX, so 1024 then MarkX then 768
        ' opens the form Normal at width 1024 and height 768; a missing value reads as Nothing,
        ' which VB compares equal to an empty string, so it opens Maximized like the default.
        regKey = Registry.CurrentUser.CreateSubKey(SubKeyName)
        command = regKey.GetValue(FormSearchSize)
        regKey.Close()
        If Not command = FormSearchDefaultSize And Not command = "" Then
            FormSearch.WindowState = System.Windows.Forms.FormWindowState.Normal
            sWidth = command.Substring(0, command.IndexOf(MarkX))
            sHeight = command.Substring(command.IndexOf(MarkX) + 1)
            FormSearch.Width = CInt(sWidth)
            FormSearch.Height = CInt(sHeight)
        Else
            FormSearch.WindowState = System.Windows.Forms.FormWindowState.Maximized
        End If

        Dim Result As DialogResult = FormSearch.ShowDialog
    End Sub

    Private Sub btnPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        A.l.ShowPrintPreview(Me.grdExpenses, "LSTitListExpenses", 100, True)
    End Sub

    ''' <summary>
    ''' Collects a CostEntity for each Modified row of _costs and sends them together in one
    ''' BatchUpdate; added and deleted rows are not included. Since BatchUpdate runs after the loop,
    ''' an exception in any row, such as a failed conversion, shows the error message and nothing is
    ''' sent.
    ''' </summary>
    Private Sub btnSaveChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveChanges.ItemClick
        If _costs.Rows.Count = 0 Then
            Return
        End If
        grdviewExpense.ClearColumnsFilter()
        Dim CostsToUpdate As New ArrayList
        Dim result As DialogResult

        Try

            For i As Integer = 0 To _costs.Rows.Count - 1
                Select Case _costs.Rows(i).RowState
                    Case System.Data.DataRowState.Modified
                        Dim Id As Integer = _costs.Rows(i)(CostFields.ExpId)
                        Dim ce As New CostEntity(Id)
                        ' Amount and CostDate are copied for every modified row; the optional
                        ' columns below are assigned only when not DBNull, so a DBNull there
                        ' leaves that property unassigned on the entity.
                        ce.Amount = DirectCast(_costs.Rows(i)(CostFields.Amount), Double?)
                        ce.CostDate = CType(_costs.Rows(i)(CostFields.CostDate), String)

                        If Not IsDBNull(_costs.Rows(i)(CostFields.GroupId)) Then
                            ce.GroupId = CInt((_costs.Rows(i)(CostFields.GroupId)))
                        End If

                        If Not IsDBNull(_costs.Rows(i)(CostFields.CostKindId)) Then
                            ce.CostKindId = DirectCast(_costs.Rows(i)(CostFields.CostKindId), Integer?)
                        End If

                        If Not IsDBNull(_costs.Rows(i)(CostFields.Comment)) Then
                            ce.Comment = CType(_costs.Rows(i)(CostFields.Comment), String)
                        End If

                        If Not IsDBNull(_costs.Rows(i)(CostFields.StartDate)) Then
                            ce.StartDate = CType(_costs.Rows(i)(CostFields.StartDate), String)
                        End If

                        If Not IsDBNull(_costs.Rows(i)(CostFields.FinishDate)) Then
                            ce.FinishDate = CType(_costs.Rows(i)(CostFields.FinishDate), String)
                        End If

                        If Not IsDBNull(_costs.Rows(i)(CostFields.GroupUsage)) Then
                            ce.GroupUsage = CType(_costs.Rows(i)(CostFields.GroupUsage), String)
                        End If

                        CostsToUpdate.Add(ce)
                End Select


            Next

            CostsAndPayments.BatchUpdate(CostsToUpdate, A.k.UserId, ConnectionString)
            result = XtraMessageBox.Show(Messages.Message74, Captions.Caption14, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            result = XtraMessageBox.Show(String.Format("{1}{0}{0}{2}", Enter, Messages.Message6, ex.Message), Messages.MessageTitle1, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the search dialog, a missing or default stored size leaves this form's own window
    ''' state and size as designed instead of maximizing it; the stored text is compared against
    ''' FormSearchDefaultSize. LoadData runs after the dialog closes whatever its result.
    ''' </summary>
    Private Sub btnInsertRecurringCosts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnInsertRecurringCosts.ItemClick
        Dim frmCR As New optRecurringCostsInsert
        Dim regKey As RegistryKey
        Dim sWidth, sHeight, command As String


        regKey = Registry.CurrentUser.CreateSubKey(SubKeyName)
        command = regKey.GetValue(FormRecurringCostSize)
        regKey.Close()
        If Not command = FormSearchDefaultSize And Not command = "" Then
            frmCR.WindowState = System.Windows.Forms.FormWindowState.Normal
            sWidth = command.Substring(0, command.IndexOf(MarkX))
            sHeight = command.Substring(command.IndexOf(MarkX) + 1)
            frmCR.Width = CInt(sWidth)
            frmCR.Height = CInt(sHeight)
        End If

        Dim Result As DialogResult = frmCR.ShowDialog
        LoadData()
    End Sub

    ''' <summary>
    ''' Setup order: hide search when Security.GetAccess refuses access 15 for the user's role,
    ''' apply the filter-row setting, fill the group and account lookups, set the systematics switch
    ''' and the period, then clear isLoading and load the grid.
    ''' </summary>
    Private Sub optHazineha_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If Not Security.GetAccess(A.k.UserRole, 15, ConnectionString) Then
            btnSearch.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End If

        If A.l.SettingValue(ShowFilterRow, SNo) = SYes Then
            grdviewExpense.OptionsView.ShowAutoFilterRow = True
        Else
            grdviewExpense.OptionsView.ShowAutoFilterRow = False
        End If
        RepositoryItemImageComboBoxGroups.Items.Clear()
        Dim Groups As List(Of Group) = Zenrerix.Core.Access.Groups.GetGroups(ConnectionString, 0)
        Dim Item As ImageComboBoxItem
        For i As Integer = 0 To Groups.Count - 1
            Item = New ImageComboBoxItem
            Item.Description = Groups(i).Name
            Item.Value = Groups(i).Id
            RepositoryItemImageComboBoxGroups.Items.Add(Item)
        Next

        ' With exactly one group there is no choice to show, so the group column is hidden while
        ' its lookup items stay filled.
        If Groups.Count = 1 Then
            colGroupId.Visible = False
        End If

        RepositoryItemImageComboBoxAccounts.Items.Clear()
        Dim Accounts As List(Of Account) = Zenrerix.Core.Access.Accounts.GetAccounts(ConnectionString, False)

        For i As Integer = 0 To Accounts.Count - 1
            Item = New ImageComboBoxItem
            Item.Description = Accounts(i).Name
            Item.Value = Accounts(i).Id
            RepositoryItemImageComboBoxAccounts.Items.Add(Item)
        Next

        ' Any stored value other than SYes turns the systematics switch off.
        Dim Value As String = A.l.SettingValue(ShowSystematics, SYes)
        If Value = SYes Then
            BarToggleSwitchItemShowSystematics.EditValue = True
        Else
            BarToggleSwitchItemShowSystematics.EditValue = False
        End If

        ' Any stored period other than LastSixMonths selects tDateRanges_AllDays.
        If A.l.SettingValue(CostsListPeriod, LastSixMonths) = LastSixMonths Then
            BarEditItemPeriod.EditValue = My.Resources.optDaramadHazinehInputPeriod_Month
        Else
            BarEditItemPeriod.EditValue = tDateRanges_AllDays
        End If


        ' isLoading is cleared only after every editor value above is set, and LoadData then fills
        ' the grid.
        isLoading = False
        LoadData()

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
