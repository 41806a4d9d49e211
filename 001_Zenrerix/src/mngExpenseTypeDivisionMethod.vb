Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.DatabaseSpecific
Imports Zenrerix.DALAccess.EntityClasses

''' <summary>
''' How a cost kind is divided among a group's units (a row of ExpenseTypeDivisionMethod): for each
''' set of units, all of them, those not empty and those set for the kind, the percent of the cost
''' divided by each parameter. Callers set CostKindId, and may set selectedgroup, before the form
''' loads.
''' </summary>
Public Class mngExpenseTypeDivisionMethod

    Public CostKindId As Integer = -1
    Public selectedgroup As Integer = 0
    Dim MethodTable As DataTable

    Private Sub mngExpenseTypeDivisionMethod_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            txtCostKind.Text = CostKinds.GetCostKindFullTitle(CostKindId, A.l.Connection.ConnectionString)
            GroupSelector1.LoadData(False, False, 0, False)
            If selectedgroup > 0 Then GroupSelector1.EditValue = selectedgroup
            LoadMethod()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageFormat, My.Resources.operationNotSuccessful, ex.Message), My.Resources.ErrorMessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the method of the kind in the selected group, one row a set of units; a group without
    ''' one shows zeros.
    ''' </summary>
    Private Sub LoadMethod()
        Dim method As New ExpenseTypeDivisionMethodEntity(CostKindId, GroupSelector1.EditValue)
        Using adapter As New DataAccessAdapter(A.l.Connection.ConnectionString)
            adapter.FetchEntity(method)
        End Using
        MethodTable = New DataTable
        MethodTable.Columns.Add("UnitSet", GetType(String))
        MethodTable.Columns.Add("Units", GetType(String))
        For Each parameter As String In CostDivisionByParameter.Parameters.Keys
            MethodTable.Columns.Add(parameter, GetType(Integer))
        Next
        For Each unitSet As KeyValuePair(Of String, String) In CostDivisionByParameter.UnitSets
            Dim row As DataRow = MethodTable.Rows.Add(unitSet.Key, unitSet.Value)
            For Each parameter As String In CostDivisionByParameter.Parameters.Keys
                row(parameter) = If(CallByName(method, "By" & parameter & "For" & unitSet.Key, CallType.Get), 0)
            Next
        Next
        grdMethod.DataSource = MethodTable
    End Sub

    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        If IsNothing(MethodTable) Then Exit Sub
        Try
            LoadMethod()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageFormat, My.Resources.operationNotSuccessful, ex.Message), My.Resources.ErrorMessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim method As New ExpenseTypeDivisionMethodEntity(CostKindId, GroupSelector1.EditValue)
            Using adapter As New DataAccessAdapter(A.l.Connection.ConnectionString)
                If adapter.FetchEntity(method) Then
                    method.UpdateDate = PersianTools.GetPersianDate(Now)
                    method.UpdatePersonId = A.k.UserId
                Else
                    method.InsertDate = PersianTools.GetPersianDate(Now)
                    method.InsertPersonId = A.k.UserId
                End If
                For Each row As DataRow In MethodTable.Rows
                    For Each parameter As String In CostDivisionByParameter.Parameters.Keys
                        CallByName(method, "By" & parameter & "For" & row("UnitSet"), CallType.Let, CByte(If(IsDBNull(row(parameter)), 0, row(parameter))))
                    Next
                Next
                adapter.SaveEntity(method)
            End Using
            DialogResult = DialogResult.OK
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(My.Resources.ErrorMessageFormat, My.Resources.operationNotSuccessful, ex.Message), My.Resources.ErrorMessageBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' The units of the kind in the group that the SpecifiedUnits shares are divided over.
    ''' </summary>
    Private Sub btnSpecifiedUnits_Click(sender As Object, e As EventArgs) Handles btnSpecifiedUnits.Click
        Using frm As New mngUnitsInvolvedWithExpenseType
            frm.CostKindID = CostKindId
            frm.GroupId = GroupSelector1.EditValue
            frm.ShowDialog()
        End Using
    End Sub

End Class
