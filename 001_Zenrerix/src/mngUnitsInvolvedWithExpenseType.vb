' Lets the user pick which units are linked to a cost kind within a group, then saves that
' selection. The caller sets CostKindID and GroupId before the form loads. Load fills the unit
' grid, shows the cost kind's title and preselects the units already linked. Save collects the
' UnitId of each selected row and passes the list, with the cost kind, group and current user id,
' to the data access layer. Load and save failures are shown in an error box instead of being
' thrown.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess
Imports Zenrerix.DALAccess.EntityClasses
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.FactoryClasses
Imports Zenrerix.DALAccess.HelperClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses

Public Class mngUnitsInvolvedWithExpenseType

#Region "Fields"

    ''' <summary>
    ''' Replaced on load by the unit table for the group and bound to the grid.
    ''' </summary>
    Private UnitDataTable As DataTable = New DataTable()
    ''' <summary>
    ''' Load and save both read this, so it must be set before the form is shown.
    ''' </summary>
    Public CostKindID As Integer = -1
    Public GroupId As Integer = 1

#End Region

#Region "Functions"

#End Region

#Region "Events"

    Private Sub btnDeselectAll_Click(sender As Object, e As EventArgs) Handles btnDeselectAll.Click
        Me.grdviewUnit.ClearSelection()
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        Me.grdviewUnit.SelectAll()
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' With nothing selected, a warning is shown and nothing is saved.
        If grdviewUnit.SelectedRowsCount = 0 Then
            XtraMessageBox.Show("هیچ واحدی برای انتخاب وجود ندارد.", "توجه", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Return
        End If

        Try


            Dim al As New ArrayList
            ' These are grid row handles, so UnitId is read through each handle rather than by
            ' index into UnitDataTable.
            Dim iRows As Int32() = grdviewUnit.GetSelectedRows
            Dim i As Int32
            For i = 0 To iRows.Length - 1
                al.Add(grdviewUnit.GetRowCellValue(iRows(i), "UnitId"))
            Next

            Access.ExpenseTypeUnit.InvoleUnitsWithExpenseType(al, Me.CostKindID, Me.GroupId, A.k.UserId, DataConnections.FinancialDB.ConnectionString)

            XtraMessageBox.Show("با موفقیت اعمال شد", "توجه", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(ZenrerixMessages.ExceptionHeader & ZenrerixMessages.ExceptionFooterError,
                                          ZenrerixMessages.Exception, ex.Message), ZenrerixMessages.Error_Caption,
                                          MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub mngUnitsInvolvedWithExpenseType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' A GroupId of 1 (the default) or lower passes 0 instead of the group.
            If Me.GroupId > 1 Then
                UnitDataTable = Access.Units.GetUnitsAsDataTable(GroupId, DataConnections.FinancialDB.ConnectionString, True, EmptyStatus.All)
            Else
                UnitDataTable = Access.Units.GetUnitsAsDataTable(0, DataConnections.FinancialDB.ConnectionString, True, EmptyStatus.All)
            End If

            ' The grid is bound before preselection because LocateByValue searches only the bound
            ' rows.
            Me.grdUnits.DataSource = Me.UnitDataTable
            Me.grdviewUnit.BestFitColumns()

            Me.txtExpenseTitle.Text() = Access.CostKinds.GetCostKind(Me.CostKindID, DataConnections.FinancialDB.ConnectionString).Title
            Dim ExpenseTypeUnit As EntityCollection(Of ExpenseTypeUnitEntity) = Access.ExpenseTypeUnit.GetUnitsInvolvedWithExpenseType(Me.CostKindID, Me.GroupId, DataConnections.FinancialDB.ConnectionString)
            Dim rowHandle As Int32

            For i As Int32 = 0 To ExpenseTypeUnit.Count - 1
                rowHandle = Me.grdviewUnit.LocateByValue("UnitId", ExpenseTypeUnit(i).UnitIdnew)
                ' A linked unit that is not in the loaded grid returns Int32.MinValue and is
                ' skipped, not selected.
                If rowHandle <> Int32.MinValue Then
                    Me.grdviewUnit.SelectRow(rowHandle)
                End If
            Next

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(ZenrerixMessages.ExceptionHeader & ZenrerixMessages.ExceptionFooterError,
                                         ZenrerixMessages.Exception, ex.Message), ZenrerixMessages.Error_Caption,
                                         MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


#End Region

End Class
