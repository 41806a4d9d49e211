' Shows recurring cost records in an editable DevExpress grid bound to a DataTable and writes the
' user's edits back through RecurringCosts Insert, Update and Delete. On load, the form fills the
' lookup editors and the group combo, then loads the table. Save walks the table's rows and picks
' a call from each row's RowState, so the grid must stay bound to SourceDataTable for edits to be
' seen. RowUpdated sets a flag that FormClosing checks before offering to save, and only a
' successful Save clears it. ValidateRow blocks rows with empty required fields, which keeps the
' casts in Save from failing on DBNull.
Imports System.ComponentModel
Imports Zenrerix.Core
Imports DevExpress.XtraEditors
Imports Zenrerix.DALAccess.HelperClasses
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core.Data
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Microsoft.Win32
Imports Zenrerix.Core.Access

Public Class mngRecurringCosts

    ''' <summary>
    ''' Set by RowUpdated and cleared only at the end of a successful Save. FormClosing reads it to
    ''' decide whether to prompt.
    ''' </summary>
    Dim EventRowChangedOccured As Boolean = False
    ''' <summary>
    ''' Starts as an empty table, so a Save before the first load loops zero times.
    ''' LoadRecurringCosts replaces it, which discards any pending row states.
    ''' </summary>
    Dim SourceDataTable As DataTable = New DataTable

    Private Sub GridView1_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated
        EventRowChangedOccured = True
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' The file name is built from the view name, giving GridView1.txt for this grid.
        A.l.ShowPrintPreview(Me.GridControl1, GridView1.Name & ".txt", 100, True)
    End Sub

    ''' <summary>
    ''' Save runs before the flyout and the reload, so a throw skips both and the grid keeps the
    ''' unsaved edits with their row states. Rows handled before the failure have already been
    ''' written.
    ''' </summary>
    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Try
            Save()
            FlyoutPanel1.ShowPopup()
            LoadRecurringCosts()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.Page_Error_, My.Resources.MSG_saving, ex.Message), My.Resources.Error_, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub Save()
        Try
            ' Rows.Count includes rows marked Deleted, so deletions are reached here. Added rows
            ' are accepted as soon as they are inserted, so a second Save without reloading does
            ' not insert them again, though it repeats the updates and deletes.
            For rowIndex As Integer = 0 To SourceDataTable.Rows.Count - 1
                ' Unchanged rows match no case and are skipped.
                Select Case SourceDataTable.Rows(rowIndex).RowState
                    Case DataRowState.Added
                        Dim recurringCostEntity As New DALAccess.EntityClasses.RecurringCostEntity()
                        ' The casts for Amount, CostKindId, FromDate, GroupId and ToDate throw on
                        ' DBNull. ValidateRow checks these fields on new and edited rows.
                        recurringCostEntity.Amount = CType(SourceDataTable.Rows(rowIndex)("Amount"), Double?)
                        ' Comment is optional, so it is left unassigned on the entity when the
                        ' cell is DBNull.
                        If Not IsDBNull(SourceDataTable.Rows(rowIndex)("Comment")) Then
                            recurringCostEntity.Comment = CType(SourceDataTable.Rows(rowIndex)("Comment"), String)
                        End If
                        recurringCostEntity.CostKindId = CType(SourceDataTable.Rows(rowIndex)(KashConsts.CL_Cost_CostKindId), Integer?)
                        recurringCostEntity.FromDate = CType(SourceDataTable.Rows(rowIndex)("FromDate"), String)
                        recurringCostEntity.GroupId = CType(SourceDataTable.Rows(rowIndex)("GroupId"), Integer?)
                        recurringCostEntity.ToDate = CType(SourceDataTable.Rows(rowIndex)("ToDate"), String)
                        If Not IsDBNull(SourceDataTable.Rows(rowIndex)("Contractor")) Then
                            recurringCostEntity.Contractor = CType(SourceDataTable.Rows(rowIndex)("Contractor"), Integer?)
                        End If
                        If Not IsDBNull(SourceDataTable.Rows(rowIndex)("ProjectId")) Then
                            recurringCostEntity.ProjectId = CType(SourceDataTable.Rows(rowIndex)("ProjectId"), Integer?)
                        End If
                        ' The row's Id is not written back here. The reload that follows Save in
                        ' btnSaveChanges_Click brings in the stored rows.
                        Zenrerix.Core.Access.RecurringCosts.Insert(recurringCostEntity, A.k.UserId, A.l.Connection.ConnectionString)
                        SourceDataTable.Rows(rowIndex).AcceptChanges()
                    Case DataRowState.Deleted
                        ' A deleted row's current values cannot be read, so the Id comes from the
                        ' Original version.
                        Zenrerix.Core.Access.RecurringCosts.Delete(CType(SourceDataTable.Rows(rowIndex)("Id", DataRowVersion.Original), Integer), A.k.UserId, _
                                                           A.l.Connection.ConnectionString)
                    Case DataRowState.Modified
                        ' Unlike the Added case, this entity carries the row's Id. Contractor and
                        ' ProjectId are also set to Nothing when their cells are DBNull, so
                        ' clearing either cell is sent with the update. Comment is still only
                        ' assigned when present.
                        Dim recurringCostEntity As New DALAccess.EntityClasses.RecurringCostEntity()
                        recurringCostEntity.Amount = CType(SourceDataTable.Rows(rowIndex)("Amount"), Double?)
                        If Not IsDBNull(SourceDataTable.Rows(rowIndex)("Comment")) Then
                            recurringCostEntity.Comment = CType(SourceDataTable.Rows(rowIndex)("Comment"), String)
                        End If
                        recurringCostEntity.CostKindId = CType(SourceDataTable.Rows(rowIndex)(KashConsts.CL_Cost_CostKindId), Integer?)
                        recurringCostEntity.FromDate = CType(SourceDataTable.Rows(rowIndex)("FromDate"), String)
                        recurringCostEntity.GroupId = CType(SourceDataTable.Rows(rowIndex)("GroupId"), Integer?)
                        recurringCostEntity.ToDate = CType(SourceDataTable.Rows(rowIndex)("ToDate"), String)
                        recurringCostEntity.Id = CType(SourceDataTable.Rows(rowIndex)("Id"), Integer)
                        If Not IsDBNull(SourceDataTable.Rows(rowIndex)("Contractor")) Then
                            recurringCostEntity.Contractor = CType(SourceDataTable.Rows(rowIndex)("Contractor"), Integer?)
                        Else
                            recurringCostEntity.Contractor = Nothing
                        End If
                        If Not IsDBNull(SourceDataTable.Rows(rowIndex)("ProjectId")) Then
                            recurringCostEntity.ProjectId = CType(SourceDataTable.Rows(rowIndex)("ProjectId"), Integer?)
                        Else
                            recurringCostEntity.ProjectId = Nothing
                        End If
                        Zenrerix.Core.Access.RecurringCosts.Update(recurringCostEntity, A.k.UserId, A.l.Connection.ConnectionString)
                End Select
            Next
            ' Reached only after every row has been processed. A throw part way leaves the flag
            ' set, so closing still prompts.
            EventRowChangedOccured = False
        Catch ex As Exception
            ' Only the message is carried into the new exception, and that message is what both
            ' callers display.
            Throw New Exception(ex.Message)
        End Try
    End Sub
    Private Sub LoadRecurringCosts()

        ' The first argument is passed as an empty string. The grid is rebound to the new table
        ' each time.
        SourceDataTable = Core.Access.RecurringCosts.List("", A.l.Connection.ConnectionString)
        GridControl1.DataSource = SourceDataTable
        ' Runs after binding so that column widths fit the loaded values.
        GridView1.BestFitColumns()

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub DetailWindow_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' The filter row is shown only when the stored setting equals the True constant. Any other
        ' value hides it.
        If A.l.SettingValue(KashConsts.KashReg, KashConsts.KashReg_ShowSearchBar) = KashConsts.KashReg_ShowSearchBar_True Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If

        ' The lookup sources are assigned before LoadRecurringCosts, so the lookup columns already
        ' have their data when the grid is bound.
        Dim getCostKinds As DataTable
        Dim getProjects As DataTable
        getCostKinds = CostKinds.GetCostKindsAsDataTable("", "", Core.ExpenseType.Cost, A.l.Connection.ConnectionString)
        Me.RepositoryItemSearchLookUpEditExp.DataSource = getCostKinds
        Me.RepositoryItemSearchLookUpEditContractor.DataSource = KashGeneral.GetConractors
        getProjects = Projects.LoadProjects(A.l.Connection.ConnectionString)
        Me.RepositoryItemSearchLookUpEditProject.DataSource = getProjects

        ' Each group becomes a combo item that shows Name and stores Id, so the GroupId cell holds
        ' a group Id. The items are appended, so this relies on Load running once per form.
        Dim groups As List(Of Core.Access.Group) = Core.Access.Groups.GetGroups(A.l.Connection.ConnectionString, 0)

        For Selected As Integer = 0 To groups.Count - 1
            Dim ic As New DevExpress.XtraEditors.Controls.ImageComboBoxItem()
            ic.Description = groups(Selected).Name
            ic.Value = groups(Selected).Id
            RepositoryItemImageComboBoxGroup.Items.Add(ic)
        Next

        LoadRecurringCosts()

    End Sub

    Private Sub mngRecurringCosts_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' With no recorded row update, the form closes without asking.
        If EventRowChangedOccured Then
            ' The default button is Cancel, so pressing Enter keeps the form open. If Yes is
            ' chosen and Save throws, the error is shown and the form stays open.
            Select Case XtraMessageBox.Show(My.Resources.MSG_saving_changes, "ذخیره تغییرات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                Case Windows.Forms.DialogResult.Yes
                    Try
                        Save()
                    Catch ex As Exception
                        XtraMessageBox.Show(String.Format(My.Resources.Page_Error_, My.Resources.MSG_saving, ex.Message), My.Resources.Error_, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        e.Cancel = True
                    End Try
                ' No lets the form close and drops the unsaved edits.
                Case Windows.Forms.DialogResult.No

                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True

            End Select
        End If
        ' Runs whatever was chosen above, including when the close was cancelled. For a normal
        ' window of 800 by 600, Width and Height are formatted into the NORMAL pattern in that
        ' order. A maximized window stores the MAX constant instead.
        Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(KashConsts.KashReg)
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue(KashConsts.KashReg_DetailWindowState, KashConsts.KashReg_DetailWindowState_MAX)
            Else
                regKey.SetValue(KashConsts.KashReg_DetailWindowState, _
                                String.Format(KashConsts.KashReg_DetailWindowState_NORMAL, Me.Width, Me.Height))
            End If
        End Using
    End Sub

    Private Sub GridView1_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridView1.ValidateRow
        ' The handler is wired only to GridView1, so the cast yields that view.
        Dim View As GridView = TryCast(sender, GridView)
        ' The new-item row and edited data rows are checked. Every rule runs, so all missing fields are flagged at
        ' once. DBNull's ToString is empty, which makes blank cells fail. Setting e.Valid to False
        ' keeps the user in the row.
        If View.IsNewItemRow(e.RowHandle) OrElse View.IsDataRow(e.RowHandle) Then
            Dim fieldValue As Object
            Dim gColumn As DevExpress.XtraGrid.Columns.GridColumn
            gColumn = View.Columns("GroupId")
            fieldValue = View.GetRowCellValue(e.RowHandle, gColumn)
            If fieldValue Is Nothing OrElse fieldValue.ToString() = String.Empty Then
                e.Valid = False
                View.SetColumnError(gColumn, My.Resources.MSG_cost_group)
            End If
            gColumn = View.Columns("Amount")
            fieldValue = View.GetRowCellValue(e.RowHandle, gColumn)
            If fieldValue Is Nothing OrElse fieldValue.ToString() = String.Empty Then
                e.Valid = False
                View.SetColumnError(gColumn, My.Resources.MSG_cost_amount)
            End If
            gColumn = View.Columns("CostKindId")
            fieldValue = View.GetRowCellValue(e.RowHandle, gColumn)
            If fieldValue Is Nothing OrElse fieldValue.ToString() = String.Empty Then
                e.Valid = False
                View.SetColumnError(gColumn, My.Resources.MSG_cost_ExpenseType)
            End If
            gColumn = View.Columns("FromDate")
            fieldValue = View.GetRowCellValue(e.RowHandle, gColumn)
            If fieldValue Is Nothing OrElse fieldValue.ToString() = String.Empty Then
                e.Valid = False
                View.SetColumnError(gColumn, My.Resources.MSG_cost_FromDate)
            End If
            gColumn = View.Columns("ToDate")
            fieldValue = View.GetRowCellValue(e.RowHandle, gColumn)
            If fieldValue Is Nothing OrElse fieldValue.ToString() = String.Empty Then
                e.Valid = False
                View.SetColumnError(gColumn, My.Resources.MSG_cost_ToDate)
            End If
        End If
    End Sub

    Private Sub RepositoryItemSearchLookUpEditExp_Popup(sender As Object, e As EventArgs) Handles RepositoryItemSearchLookUpEditExp.Popup
        ' Walks the popup window's control tree by fixed positions: the third child control's
        ' first child is taken as a LayoutControl, and in that control the first item of the third
        ' layout item's group is taken as a TextEdit. If DevExpress arranges the popup
        ' differently, a cast fails or TryCast returns Nothing and the next access throws.
        Dim popupLayout As DevExpress.XtraLayout.LayoutControl = TryCast(TryCast(sender, DevExpress.Utils.Win.IPopupControl).PopupWindow.Controls(2).Controls(0), DevExpress.XtraLayout.LayoutControl)
        ' Sets right-to-left on the TextEdit reached by the path above.
        CType(CType(CType(popupLayout.Items(2), DevExpress.XtraLayout.LayoutControlGroup).Items(0), DevExpress.XtraLayout.LayoutControlItem).Control, DevExpress.XtraEditors.TextEdit).RightToLeft = Windows.Forms.RightToLeft.Yes
    End Sub

    Private Sub RepositoryItemSearchLookUpEditExp_QueryPopUp(sender As Object, e As CancelEventArgs) Handles RepositoryItemSearchLookUpEditExp.QueryPopUp
        ' QueryPopUp fires before the popup opens, so the lookup's columns are sized to their data
        ' each time it is shown.
        RepositoryItemSearchLookUpEdit1View.BestFitColumns()
    End Sub
End Class
