' Shows contract types in an editable grid bound to a DataTable, and writes the user's changes
' back through the ContractTypes access calls. RefreshData loads the table and the cost-kind
' lookup. The grid's row events set a shared pending-changes flag. SaveChanges sends each row to
' Add, Edit or Delete according to its RowState. RefreshData must run only after SaveChanges,
' because it replaces the table and with it every row state that records an unsaved edit. On
' closing, the form asks about unsaved changes and then stores its size in the registry.
Imports DevExpress.XtraEditors
Imports Zenrerix.Core.Access

Public Class mngContractTypes

#Region "Definitions"

    ''' <summary>
    ''' Grid data source whose row states are the only record of pending edits, so replacing it
    ''' discards anything not yet saved.
    ''' </summary>
    Private dttContractTypes As DataTable = New DataTable
    ''' <summary>
    ''' Set by the grid's RowUpdated and RowDeleted handlers and cleared only when a SaveChanges
    ''' pass finishes; the closing prompt depends on it.
    ''' </summary>
    Private mblnChangesOccured As Boolean = False
    Private blnIsNew As Boolean = True

#End Region
#Region "Methods"
    ''' <summary>
    ''' Reloads the contract types, rebinds and fits the grid, and fills the cost-kind lookup with
    ''' budget-expense kinds using empty filter strings.
    ''' </summary>
    Private Sub RefreshData()
        Try
            dttContractTypes = ContractTypes.List(CurrentAppConfig.ConnectionString)
            grdContractTypes.DataSource = dttContractTypes
            GridViewContractTypes.BestFitColumns()

            RepositoryItemSearchLookUpEditCostKinds.DataSource = CostKinds.GetCostKindsAsDataTable("", "", Zenrerix.Core.ExpenseType.BudgetExpense, CurrentAppConfig.ConnectionString)
        Catch ex As Exception
            ' Callers receive a new exception carrying only the original message, which they show
            ' in a message box.
            Throw New Exception(ex.Message)
        End Try
    End Sub
    Private Sub SaveChanges()
        Try
            Dim r As Integer
            ' Rows are picked by RowState. Added and Modified rows are accepted as soon as each
            ' one is written. Deleted rows stay Deleted until RefreshData replaces the table.
            For r = 0 To dttContractTypes.Rows.Count - 1
                Select Case dttContractTypes.Rows(r).RowState
                    Case DataRowState.Added
                        Dim objContractType As New Zenrerix.Core.Access.ContractType
                        objContractType.Title = dttContractTypes.Rows(r)("Title")
                        objContractType.Mandatory = dttContractTypes.Rows(r)("Mandatory")
                        objContractType.HaveReminder = dttContractTypes.Rows(r)("HaveReminder")
                        ' A row with no cost kind chosen is sent with CostKindId 0 rather than a
                        ' null.
                        If Not IsDBNull(dttContractTypes.Rows(r)("CostKindId")) Then
                            objContractType.CostKindId = dttContractTypes.Rows(r)("CostKindId")
                        Else
                            objContractType.CostKindId = 0
                        End If

                        Zenrerix.Core.Access.ContractTypes.Add(objContractType, BLL.clsCurrentUser.ID, CurrentAppConfig.ConnectionString)
                        ' Accepting right after the write makes the row Unchanged, so if a later
                        ' row throws and the user saves again, this row is not added a second
                        ' time.
                        dttContractTypes.Rows(r).AcceptChanges()

                    Case DataRowState.Modified
                        Dim objContractType As New Zenrerix.Core.Access.ContractType
                        objContractType.Title = dttContractTypes.Rows(r)("Title")
                        objContractType.Mandatory = dttContractTypes.Rows(r)("Mandatory")
                        objContractType.HaveReminder = dttContractTypes.Rows(r)("HaveReminder")
                        If Not IsDBNull(dttContractTypes.Rows(r)("CostKindId")) Then
                            objContractType.CostKindId = dttContractTypes.Rows(r)("CostKindId")
                        Else
                            objContractType.CostKindId = 0
                        End If

                        Dim rslt = ContractTypes.Edit(dttContractTypes.Rows(r)("Id"), objContractType, BLL.clsCurrentUser.ID, CurrentAppConfig.ConnectionString)
                        dttContractTypes.Rows(r).AcceptChanges()

                    Case DataRowState.Deleted
                        ' A Deleted row exposes only its original values, so the Id must be read
                        ' with DataRowVersion.Original.
                        ContractTypes.Delete(dttContractTypes.Rows(r)("Id", DataRowVersion.Original), Persons.GetNameOf(A.k.UserId, CurrentAppConfig.ConnectionString), BLL.clsCurrentUser.ID, CurrentAppConfig.ConnectionString)
                End Select
            Next
            ' Reached only if no row threw, so after a failure the close prompt still appears.
            mblnChangesOccured = False
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub
#End Region
#Region "GUI Events"
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves, shows the flyout confirmation, then reloads; the reload is what finally clears rows
    ''' left in the Deleted state.
    ''' </summary>
    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Try
            SaveChanges()
            Me.FlyoutPanel1.ShowPopup()
            RefreshData()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Language.GetSentence("ErrorMessage"), Language.GetWord("Error"), ex.Message), Language.GetWord("Error"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(grdContractTypes, "لیست انواع قرارداد", 100, False)
    End Sub

    ''' <summary>
    ''' Yes saves and keeps the form open if saving fails, No closes without saving, and Cancel
    ''' keeps the form open. The registry write below runs in every case, even when closing is
    ''' cancelled.
    ''' </summary>
    Private Sub mngContractTypes_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If mblnChangesOccured Then
            Dim result As DialogResult = XtraMessageBox.Show("آيا مايليد تغييرات بر سند اعمال شود؟", "ثبت تغییرات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            Select Case result
                Case DialogResult.Yes
                    Try
                        SaveChanges()
                    Catch ex As Exception
                        XtraMessageBox.Show(String.Format(Language.GetSentence("ErrorMessage"), Language.GetWord("Error"), ex.Message), Language.GetWord("Error"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        e.Cancel = True
                    End Try
                Case DialogResult.No
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If

        ' The value is "Maximized" or a size string, for example a 800 by 600 window stores
        ' "Width:800,Height:600".
        Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\" & ConfigureKeyName)
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue("mngContractTypes", "Maximized")
            Else
                regKey.SetValue("mngContractTypes", String.Format("Width:{0},Height:{1}", Me.Width, Me.Height))
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Any row the grid posts marks the form as having unsaved changes.
    ''' </summary>
    Private Sub GridViewContractTypes_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewContractTypes.RowUpdated
        mblnChangesOccured = True
    End Sub

    Private Sub GridViewContractTypes_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridViewContractTypes.RowDeleted
        mblnChangesOccured = True
    End Sub

    ''' <summary>
    ''' The auto filter row is shown only when the user setting equals the exact string "True"; any
    ''' other value hides it. The data loads after that.
    ''' </summary>
    Private Sub mngContractTypes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If A.l.SettingValue(ConfigBoundry.User, ConfigCategory.AutoFilterRow) = "True" Then
                GridViewContractTypes.OptionsView.ShowAutoFilterRow = True
            Else
                GridViewContractTypes.OptionsView.ShowAutoFilterRow = False
            End If

            RefreshData()
            blnIsNew = False
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Language.GetSentence("ErrorMessage"), Language.GetWord("Error"), ex.Message), Language.GetWord("Error"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the database before the row leaves the grid, and cancels the deletion of a contract
    ''' type that is in use. If the check itself throws, the error is shown and the deletion is not
    ''' cancelled.
    ''' </summary>
    Private Sub GridViewContractTypes_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles GridViewContractTypes.RowDeleting
        Try
            If ContractTypes.IsUsed(e.Row("Id"), CurrentAppConfig.ConnectionString) Then
                e.Cancel = True
                XtraMessageBox.Show(Language.GetSentence("IsUsed"), Language.GetWord("DeleteNotAllowed"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Language.GetSentence("ErrorMessage"), Language.GetWord("Error"), ex.Message), Language.GetWord("Error"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' A row whose Title is null cannot be committed; the error is attached to the Title column.
    ''' </summary>
    Private Sub GridViewContractTypes_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewContractTypes.ValidateRow
        If IsDBNull(GridViewContractTypes.GetRowCellValue(e.RowHandle, colTitle)) Then
            e.Valid = False
            GridViewContractTypes.SetColumnError(colTitle, "لطفا تنظیمات مورد نیاز را انجام دهید")
        End If
    End Sub

    ''' <summary>
    ''' Non-empty values always pass. An empty or null value is rejected only in the Title column,
    ''' so clearing Title shows an error while clearing another cell is allowed.
    ''' </summary>
    Private Sub GridViewContractTypes_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridViewContractTypes.ValidatingEditor
        If Not IsDBNull(e.Value) AndAlso e.Value IsNot Nothing Then
            If e.Value.ToString.Length > 0 Then Exit Sub
        End If

        ' Compares the column's Name property, not its field name, which is why the case is
        ' "colTitle".
        Dim fieldName As String = GridViewContractTypes.FocusedColumn.Name
        Select Case fieldName
            Case "colTitle"
                e.Valid = False
                e.ErrorText = "لطفا تنظیمات مورد نیاز را انجام دهید"

        End Select
    End Sub

    ''' <summary>
    ''' New rows start with Mandatory and HaveReminder set to True. SaveChanges reads these two
    ''' columns without a null check, so this gives it a value to read.
    ''' </summary>
    Private Sub GridViewContractTypes_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewContractTypes.InitNewRow
        GridViewContractTypes.SetRowCellValue(e.RowHandle, colMandatory, True)
        GridViewContractTypes.SetRowCellValue(e.RowHandle, colHaveReminder, True)
    End Sub

    ''' <summary>
    ''' The documents button only shows the demo-version message.
    ''' </summary>
    Private Sub btnDocuments_Click(sender As Object, e As EventArgs) Handles btnDocuments.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub
#End Region
End Class
