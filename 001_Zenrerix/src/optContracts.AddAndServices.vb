' Handles adding contracts and opening related screens from the contracts form. Choosing a
' contract type copies that type's cost kind into the cost selector and turns the recurring-cost
' group on or off. The add button validates the editors, builds a Contract from them, saves it
' with the cost amount and the current user, reloads the list and resets some fields. Grid buttons
' open the periodic-services dialog or an expenses report for the focused row, each restoring a
' size saved in a per-user registry key. The amount and payment-count editors keep the per-payment
' amount in step, and the cost amount defaults to it.
Imports Zenrerix.Core.Access.ContractsFactory
Imports Microsoft.Win32
Imports DevExpress.XtraSplashScreen
Imports Zenrerix.Core
Imports Zenrerix.Core.Localization
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core.Access.ContractsEntityFactory
Imports Zenrerix.Core.Access.ContractTypesEntityFactory
Imports Zenrerix.Core.Access.ContractTypesFactory
Imports SD.LLBLGen.Pro.ORMSupportClasses
Partial Public Class optContracts
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The focused row's cost-kind column decides whether a recurring cost can be entered. A value
    ''' is copied into CostKindSelector1 and unlocks the group, while DBNull locks the group and
    ''' shows the no-cost-kind notice. Errors go to a message box instead of propagating.
    ''' </summary>
    Private Sub slueContractType_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slueContractType.EditValueChanged
        Try
            If Not IsNothing(slueContractType.EditValue) Then
                If Not IsDBNull(slueContractTypeView.GetFocusedRowCellValue(colCTCostKindId)) Then
                    Me.CostKindSelector1.EditValue = CType(slueContractTypeView.GetFocusedRowCellValue(colCTCostKindId), Integer)
                    Me.lcgRecurringCost.Enabled = True
                    Me.lciCostKindDoesNotSet.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                Else
                    Me.lcgRecurringCost.Enabled = False
                    Me.lciCostKindDoesNotSet.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                End If
            Else
                ' Clearing the type only disables the group, so the no-cost-kind notice keeps
                ' whatever visibility it had before.
                Me.lcgRecurringCost.Enabled = False
            End If

        Catch ex As System.Exception
            Dim DialogBoxResult As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Nothing is saved unless DxValidationProvider1 passes, and a failed validation only shows
        ' an error message box.
        If (DxValidationProvider1.Validate()) Then
            ' An empty amount or cost amount is forced to 0, so the contract and the Add call
            ' below get a number.
            If Me.CalcEditAmount.Text = "" Then
                Me.CalcEditAmount.Value = 0
            End If
            If Me.CalcEditCostAmount.Text = "" Then
                Me.CalcEditCostAmount.Value = 0
            End If
            Try
                Dim ct As New Contract()
                ct.Amount = CalcEditAmount.Value
                ct.ContractorID = slueContractor.EditValue
                ct.ContractTypeID = slueContractType.EditValue
                ct.EndDate = PersianDatePickerEndDate.PersianText.Text
                ct.HaveReminder = chkHaveReminder.Checked
                ' The project is optional, so ProjectID is left at the new entity's default when
                ' no project is chosen.
                If (Not IsNothing(slueProject.EditValue)) Then
                    ct.ProjectID = slueProject.EditValue
                End If
                ct.PaymentsNumber = spnedtPaymentsNumber.Value
                ct.PaymentsAmount = CalcEditPaymentsAmount.Value
                ct.PeriodicServicesDays = spnedtPeriodicServicesDays.Value
                ct.StartDate = PersianDatePickerStartDate.PersianText.Text
                ct.Title = txtTitle.Text
                ' The cost amount is not a property of the contract and is passed to Add
                ' separately, together with the current user id and the connection string.
                Core.Access.Contracts.Add(ct, CalcEditCostAmount.Value, A.k.UserId, DB.ConnectionString)
                ' The list is reloaded before the view switches to page index 1, so the new
                ' contract is already listed there.
                LoadContracts()
                Me.TabPane1.SelectedPageIndex = 1
                FlyoutPanel1.ShowPopup()
                ' Only some fields are reset, and periodic-service days go back to 30. Setting the
                ' amount to 0 fires its change handler, and clearing the type fires
                ' slueContractType_EditValueChanged, which disables the recurring-cost group.
                Me.CalcEditAmount.Value = 0
                Me.slueContractor.EditValue = Nothing
                Me.slueContractType.EditValue = Nothing
                Me.txtTitle.Text = ""
                Me.CalcEditPaymentsAmount.Value = 0
                Me.spnedtPeriodicServicesDays.Value = 30

            Catch ex As System.Exception
                Dim DialogBoxResult As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            End Try
        Else
            Dim DialogBoxResult As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(A.i.hh(32303), A.i.hh(32396), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End If

    End Sub

    Private Sub btnDocuments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDocuments.Click
        ' The documents button does nothing except show the demo-version message.
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
    Private Sub btnContractPeriodicServices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContractPeriodicServices.Click

        ' The dialog opens for the focused row, and only when a row is selected and its id is
        ' above -1.
        If (Me.GridViewContracts.SelectedRowsCount > 0) Then
            Dim lfrmContractServices As New optContractServices()
            If GridViewContracts.GetFocusedRowCellValue(colId) > -1 Then
                lfrmContractServices.ContractId = GridViewContracts.GetFocusedRowCellValue(colId)
                ' CreateSubKey opens the key, creating it if needed. GetValue returns Nothing for
                ' a missing value, and VB compares Nothing equal to "", so a missing size also
                ' gives a maximized dialog.
                Dim lKey As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                Dim lWindowState As String = lKey.GetValue(A.i.hh(35920))
                lKey.Close()
                If (lWindowState <> A.i.hh(15789)) And (lWindowState <> "") Then
                    lfrmContractServices.WindowState = FormWindowState.Normal
                    ' The stored text is split at the first separator, with the part before it as
                    ' the width and the rest as the height. For example, with the separator at
                    ' index 3, characters 0–2 become Width. VB converts each string to an Integer
                    ' implicitly, and non-numeric text throws.
                    lfrmContractServices.Width = lWindowState.Substring(0, lWindowState.IndexOf(A.i.hh(35959)))
                    lfrmContractServices.Height = lWindowState.Substring(lWindowState.IndexOf(A.i.hh(35959)) + 1)
                Else
                    lfrmContractServices.WindowState = FormWindowState.Maximized
                End If
                ' Forms shown with ShowDialog are not disposed when they close, so the dialog is
                ' disposed here.
                Dim DialogBoxResult As System.Windows.Forms.DialogResult = lfrmContractServices.ShowDialog()
                lfrmContractServices.Dispose()
            End If
        End If
    End Sub

    Private Sub GridViewContracts_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridViewContracts.DoubleClick
        ' Double-click goes through btnEdit, so it follows the same rules as the edit button.
        btnEdit.PerformClick()
    End Sub


    Private Sub btnAssociatedExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAssociatedExpenses.Click
        Try

            If Me.GridViewContracts.SelectedRowsCount > 0 Then
                ' The contract type is loaded for its cost kind, and without one an information
                ' message is shown instead of the report.
                Dim lCT As ContractType = ContractTypes.Get(GridViewContracts.GetFocusedRowCellValue(colContractTypeID), DB.ConnectionString)
                If Not IsNothing(lCT.CostKindId) Then
                    Dim frmExpensesList As New rptHazineh()

                    Dim lKey As RegistryKey = Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
                    Dim lWindowState As String = lKey.GetValue(A.i.hh(35962))
                    lKey.Close()
                    ' There is no else branch here, so without a saved size the report keeps the
                    ' window state it was designed with.
                    If (lWindowState <> A.i.hh(15789)) And (lWindowState <> "") Then
                        frmExpensesList.WindowState = FormWindowState.Normal
                        frmExpensesList.Width = lWindowState.Substring(0, lWindowState.IndexOf(A.i.hh(35959)))
                        frmExpensesList.Height = lWindowState.Substring(lWindowState.IndexOf(A.i.hh(35959)) + 1)
                    End If
                    ' The contractor and the single cost kind are set, along with SearchAtLoad,
                    ' before ShowDialog, so the report has them when it loads.
                    frmExpensesList.preselectedContractor = GridViewContracts.GetFocusedRowCellValue(colContractorID)
                    Dim preSelectedCostKinds As New List(Of Integer)
                    preSelectedCostKinds.Add(lCT.CostKindId.Value)
                    frmExpensesList.preSelectedCostKinds = preSelectedCostKinds
                    frmExpensesList.SearchAtLoad = True
                    frmExpensesList.ShowDialog()
                    frmExpensesList.Dispose()
                Else
                    Dim DialogBoxResult As System.Windows.Forms.DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(A.i.hh(35989), A.i.hh(32396), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1)
                End If

            End If
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub CalcEditAmount_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcEditAmount.EditValueChanged
        ' The per-payment amount is the amount divided by the count, so 1,200,000 over 12 payments
        ' gives 100,000. A count of 0 leaves the per-payment amount unchanged.
        If Me.spnedtPaymentsNumber.Value <> 0 Then Me.CalcEditPaymentsAmount.Value = Me.CalcEditAmount.Value / Me.spnedtPaymentsNumber.Value
    End Sub


    Private Sub spnedtPaymentsNumber_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spnedtPaymentsNumber.EditValueChanged
        ' This mirrors the amount handler, so changing either editor recomputes the per-payment
        ' amount.
        If Me.spnedtPaymentsNumber.Value <> 0 Then Me.CalcEditPaymentsAmount.Value = Me.CalcEditAmount.Value / Me.spnedtPaymentsNumber.Value
    End Sub

    Private Sub slueContractor_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles slueContractor.ButtonClick
        ' The Combo-kind button adds a person (the Delete-kind one, the action button, opens the
        ' list). The list is reloaded before the new ID is selected, so the lookup already contains
        ' that person.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
            Using fa As New mngPeopleAdd()
            If fa.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                LoadContractors()
                slueContractor.EditValue = fa.PersonID
            End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' This works like the contractor button: the project list is reloaded before the new ProjectId
    ''' is selected.
    ''' </summary>
    Private Sub slueProject_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles slueProject.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Combo Then
            Using optProjectsAddForm As New optProjectsAdd()
            If optProjectsAddForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                LoadProjects()
                slueProject.EditValue = optProjectsAddForm.ProjectId
            End If
            End Using
        End If
    End Sub
    Private Sub CalcEditCostAmount_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcEditCostAmount.Enter
        ' The cost amount is prefilled from the per-payment amount only while it is 0, so a value
        ' the user typed is kept. For example, a per-payment amount of 100,000 fills the empty
        ' cost field with 100,000.
        If CalcEditCostAmount.Value = 0 Then
            CalcEditCostAmount.Value = CalcEditPaymentsAmount.Value
        End If
    End Sub
End Class
