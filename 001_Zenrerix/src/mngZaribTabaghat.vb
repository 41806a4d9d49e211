' Lets the user edit the stage coefficient rows of one group in a grid, then writes them back
' through CoefficientStage. Choosing a group loads its rows into resultTable, which is bound to
' the grid. Grid edits change the DataRow states, and save_Data reads those states to send
' inserts, updates and deletes before reloading. The edited flag is shared by the grid events, the
' save button and the closing handler. It decides whether closing prompts the user and whether a
' save finished.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess
Imports Zenrerix.DALAccess.EntityClasses


Public Class mngZaribTabaghat
    ''' <summary>
    ''' Only a completed save_Data clears this, so it stays True after a failed save; callers read
    ''' it afterwards to tell success from failure.
    ''' </summary>
    Dim edited As Boolean = False
    ''' <summary>
    ''' Replaced on every load. Its row states are the only record of the changes still to be sent.
    ''' </summary>
    Dim resultTable As New DataTable
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub mngZaribTabaghat_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' edited is set by RowUpdated, RowDeleted or a save in progress, and cleared after a save.
        If edited Then
            Dim result = DevExpress.XtraEditors.XtraMessageBox.Show("تغییرات شما ذخیره نشده است ؟", "ثبت تغییرات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            Select Case result
                Case Windows.Forms.DialogResult.Yes
                    save_Data()
                    ' A failed save leaves edited True, so the form stays open and the changes are
                    ' not lost.
                    If edited Then e.Cancel = True
                    Exit Select
                Case Windows.Forms.DialogResult.No
                    Exit Select
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
                    Exit Select
            End Select
        End If
    End Sub

    Private Sub mngZaribTabaghat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s As String = A.l.SettingValue("General", "Operation")
        ' The auto-filter row is shown only when this setting is exactly "Java".
        If s = "Java" Then
            Me.GridViewCoStages.OptionsView.ShowAutoFilterRow = True
        Else
            Me.GridViewCoStages.OptionsView.ShowAutoFilterRow = False
        End If
        ' The grid is filled only after a group is chosen, through EditValueChanged.
        Me.GroupSelector1.LoadData(False, True, 0, False)
    End Sub

    Private Sub GridViewCoStages_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewCoStages.RowUpdated
        edited = True
    End Sub
    Private Sub GridViewCoStages_RowDeleted(ByVal sender As Object, ByVal e As DevExpress.Data.RowDeletedEventArgs) Handles GridViewCoStages.RowDeleted
        edited = True
    End Sub
    Private Sub LoadData()
        Try
            resultTable = CoefficientStage.List(GroupSelector1.EditValue, Core.ConnectionString)
            Me.grdZaribTabaghat.DataSource = resultTable
            ' Marks every fetched row as unchanged, so save_Data sends only the edits made after
            ' this point. If the fetch fails, the previous table stays bound.
            resultTable.RejectChanges()
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(My.Resources._OperationWithError, My.Resources.RetriveData, ex.Message), My.Resources.Error, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub save_Data()
        Dim sentDeletes As New System.Collections.Generic.List(Of DataRow)
        Try
            ' The loop bound is fixed when the loop starts, so no row may leave the collection
            ' inside the loop.
            For intRowIndex = 0 To resultTable.Rows.Count - 1
                Select Case resultTable.Rows(intRowIndex).RowState
                    Case DataRowState.Added
                        Dim stage As New CoefficientStageEntity
                        stage.GroupId = resultTable.Rows(intRowIndex)("GroupID")
                        stage.StageNo = resultTable.Rows(intRowIndex)("StageNo")
                        stage.StageValue = resultTable.Rows(intRowIndex)("StageValue")
                        CoefficientStage.Insert(stage, CurrentUserId, Core.ConnectionString)
                        ' Accepted at once so that, if a later row fails, a retry does not insert
                        ' this row a second time.
                        resultTable.Rows(intRowIndex).AcceptChanges()

                    Case DataRowState.Deleted
                        ' A deleted row only has its original values, so the key is read from that
                        ' version.
                        CoefficientStage.Delete(resultTable.Rows(intRowIndex)("GroupID", DataRowVersion.Original), resultTable.Rows(intRowIndex)("StageNo", DataRowVersion.Original), CurrentUserId, Core.ConnectionString)
                        ' Not accepted here, because accepting a deleted row removes it from Rows
                        ' and shifts the later indices. For example, with 3 rows and row 0
                        ' deleted, accepting would leave 2 rows, and reading index 2 would then
                        ' fail.
                        sentDeletes.Add(resultTable.Rows(intRowIndex))

                    Case DataRowState.Modified
                        Dim stage As New CoefficientStageEntity
                        stage.GroupId = resultTable.Rows(intRowIndex)("GroupID")
                        stage.StageNo = resultTable.Rows(intRowIndex)("StageNo")
                        stage.StageValue = resultTable.Rows(intRowIndex)("StageValue")
                        CoefficientStage.Update(stage, CurrentUserId, Core.ConnectionString)
                        resultTable.Rows(intRowIndex).AcceptChanges()
                End Select
            Next
            ' Reloading replaces the accepted rows with fresh data from the database and rebinds
            ' the grid.
            LoadData()
            edited = False
        Catch ex As Exception
            ' Deletes already sent are accepted so that a retry does not send them again. The
            ' failing row and any rows after it keep their state, and edited is left unchanged.
            For Each sentRow As DataRow In sentDeletes
                sentRow.AcceptChanges()
            Next
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(My.Resources._OperationWithError, My.Resources.RetriveData, ex.Message), My.Resources.Error, MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub GridViewCoStages_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewCoStages.InitNewRow
        ' New rows take the selected group, because save_Data reads GroupID when inserting.
        GridViewCoStages.SetRowCellValue(e.RowHandle, Me.colGroupID, GroupSelector1.EditValue)
    End Sub
    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        ' Set before saving so that a failed save leaves it True and the popup is skipped.
        edited = True
        save_Data()
        If edited Then Exit Sub

        Me.FlyoutPanel1.ShowPopup()
        edited = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub GridViewCoStages_RowDeleting(ByVal sender As Object, ByVal e As DevExpress.Data.RowDeletingEventArgs) Handles GridViewCoStages.RowDeleting
        ' Cancelling here keeps the row out of the Deleted state, so save_Data never tries to
        ' remove a stage that is in use.
        If CoefficientStage.IsUsed(GridViewCoStages.GetRowCellValue(e.RowHandle, "StageNo"), GroupSelector1.EditValue, Core.ConnectionString) Then
            e.Cancel = True
            DevExpress.XtraEditors.XtraMessageBox.Show("این مرحله قبلا تعریف شده و قابل حذف نمی باشد", "", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error, System.Windows.Forms.MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

    End Sub

    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        ' resultTable is replaced, so pending changes of the previous group are not carried over,
        ' and edited is not reset.
        Me.grdZaribTabaghat.Enabled = True
        LoadData()
    End Sub
End Class
