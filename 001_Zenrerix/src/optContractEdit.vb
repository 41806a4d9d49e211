' Edits one existing contract chosen by ContractId. On load it fills the project, contractor and
' contract type lookups, then reads the contract and copies its fields into the controls. The edit
' button validates the form, builds a Contract from the controls and saves it through
' Contracts.Edit, then closes with OK. The plus and ellipsis buttons on the lookups open other
' dialogs and reload the matching list. Any exception is shown in a message box and the form stays
' open.
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class optContractEdit
    ''' <summary>
    ''' Must be set by the caller before the form is shown, because Load reads this contract and the
    ''' edit button saves over it.
    ''' </summary>
    Public ContractId As Integer = -1
    Private Sub LoadProject()
        Dim dt As DataTable = Projects.LoadProjects(PackageConfig.ConnectionString)
        Me.slueProject.Properties.DataSource = dt
    End Sub
    Private Sub LoadContractors()
        Me.slueContractor.Properties.DataSource = Contractors
    End Sub
    Private Sub LoadContractType()
        Try
            Dim dt As DataTable = ContractTypes.List(PackageConfig.ConnectionString)
            Me.slueContractType.Properties.DataSource = dt

            ' Resizes the grid columns to fit the rows just bound, so this must come after the
            ' data source is set.
            Me.slueContractTypeView.BestFitColumns()
        Catch ex As Exception
            Dim rt As DialogResult = XtraMessageBox.Show(String.Format("msgMsgBoxText14", "msgMsgCaptionText03", ex.Message), _
                                                      "msgMsgCaptionText07", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        ' If validation fails, nothing is saved and the form stays open so the user can correct
        ' the fields.
        If Me.DxValidationProvider1.Validate = False Then
            Dim z As DialogResult = XtraMessageBox.Show("msgMsgBoxText09", "msgMsgCaptionText13", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Try
            ' An empty amount box is saved as 0.
            If CalcEditAmount.Text = "" Then CalcEditAmount.Value = 0

            Dim Contract As New Contract

            Contract.Amount = CalcEditAmount.Value
            Contract.ContractorID = Me.slueContractor.EditValue
            Contract.ContractTypeID = Me.slueContractType.EditValue
            Contract.EndDate = Me.PersianDatePickerEndDate.PersianText.Text
            Contract.HaveReminder = Me.chkHaveReminder.Checked
            ' With no project selected, ProjectID is left as the new Contract sets it.
            If IsNothing(Me.slueProject.EditValue) = False Then
                Contract.ProjectID = Me.slueProject.EditValue
            End If
            Contract.PaymentsNumber = Me.spnedtPaymentsNumber.Value
            Contract.PaymentsAmount = Me.CalcEditPaymentsAmount.Value
            Contract.PeriodicServicesDays = Me.spnedtPeriodicServicesDays.Value
            Contract.StartDate = Me.PersianDatePickerStartDate.PersianText.Text
            Contract.Title = txtTitle.Text

            Dim b As Boolean = Zenrerix.Core.Access.Contracts.Edit(Me.ContractId, Contract, A.k.UserId, PackageConfig.ConnectionString)

            ' OK tells the caller that the save call finished without an exception; closing
            ' through btnClose returns Cancel.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            Dim rt As DialogResult = XtraMessageBox.Show(String.Format("msgMsgBoxText14", "msgMsgCaptionText03", ex.Message), _
                                                      "msgMsgCaptionText07", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)


        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub optContractEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The lookups are filled before any EditValue is set below, so the stored IDs can
            ' match rows in their data sources.
            LoadProject()
            LoadContractors()
            LoadContractType()
            Dim contractInfo As Zenrerix.Core.Access.Contract = Zenrerix.Core.Access.Contracts.Get(Me.ContractId, PackageConfig.ConnectionString)
            Me.slueContractType.EditValue = contractInfo.ContractTypeID
            Me.txtTitle.Text = contractInfo.Title
            Me.CalcEditAmount.Value = contractInfo.Amount
            Me.spnedtPaymentsNumber.Value = contractInfo.PaymentsNumber
            Me.CalcEditPaymentsAmount.Value = contractInfo.PaymentsAmount
            Me.PersianDatePickerStartDate.PersianText.Text = contractInfo.StartDate
            Me.PersianDatePickerEndDate.PersianText.Text = contractInfo.EndDate
            Me.slueContractor.EditValue = contractInfo.ContractorID
            Me.spnedtPeriodicServicesDays.Value = contractInfo.PeriodicServicesDays
            ' The project lookup is set only when the contract has a project, so the lookup stays
            ' empty otherwise.
            If IsNothing(contractInfo.ProjectID) = False Then Me.slueProject.EditValue = contractInfo.ProjectID
            Me.chkHaveReminder.Checked = contractInfo.HaveReminder
            
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("msgMsgBoxText14", "msgMsgCaptionText03", ex.Message), _
                                "msgMsgCaptionText07", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub slueContractType_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles slueContractType.ButtonClick
        Try
            ' Only the ellipsis button opens the contract type manager. The list is reloaded after
            ' the dialog closes, whatever the dialog returns, so additions or changes appear.
            If Not e.Button.Kind = ButtonPredefines.Ellipsis Then Exit Sub
            Using frm As New mngContractTypes
                Dim rt As DialogResult = frm.ShowDialog
            End Using

            LoadContractType()
        Catch ex As Exception
            Dim rt As DialogResult = XtraMessageBox.Show(String.Format("msgMsgBoxText14", "msgMsgCaptionText03", ex.Message), _
                                                     "msgMsgCaptionText07", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


    ''' <summary>
    ''' Per-payment amount is total divided by count, e.g. 1,200,000 / 12 = 100,000. Changing either
    ''' the total or the count overwrites any per-payment amount typed by hand, unless the count is zero.
    ''' </summary>
    Private Sub CalcEditAmount_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEditAmount.EditValueChanged
        If Me.spnedtPaymentsNumber.Value = 0 Then Exit Sub
        Me.CalcEditPaymentsAmount.Value = Me.CalcEditAmount.Value / Me.spnedtPaymentsNumber.Value
    End Sub

    Private Sub spnedtPaymentsNumber_EditValueChanged(sender As Object, e As EventArgs) Handles spnedtPaymentsNumber.EditValueChanged
        If Me.spnedtPaymentsNumber.Value = 0 Then Exit Sub
        Me.CalcEditPaymentsAmount.Value = Me.CalcEditAmount.Value / Me.spnedtPaymentsNumber.Value
    End Sub

    Private Sub slueContractor_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles slueContractor.ButtonClick
        ' Only the plus button acts. The new person is selected only when the add dialog returns
        ' OK.
        If Not e.Button.Kind = ButtonPredefines.Plus Then Exit Sub
        Using frm As New mngPeopleAdd
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The list is reloaded first, so the new PersonID is in the data source before it is
            ' set as the value.
            LoadContractors()
            Me.slueContractor.EditValue = frm.PersonID
        End If
        End Using
    End Sub

    Private Sub calueProject_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles slueProject.ButtonClick
        If Not e.Button.Kind = ButtonPredefines.Plus Then Exit Sub
        Using frm As New optProjectsAdd
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The project list is reloaded before the new ProjectId is selected, so the lookup can
            ' find that row.
            LoadProject()
            Me.slueProject.EditValue = frm.ProjectId
        End If
        End Using
    End Sub
End Class
