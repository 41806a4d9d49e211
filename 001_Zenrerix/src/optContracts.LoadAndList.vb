' Drives a contract list form: on load it fills the project, contractor and contract type lookups
' and the contracts grid, then lets the user print, delete, edit or inspect the focused contract.
' Each lookup table is shared by a standalone search editor and the matching grid repository
' editor, so both list the same rows. A delete, or an edit that returns OK, ends with
' LoadContracts so the grid shows the database state. Failures are caught and shown in an error
' box built from the same format and caption values. On closing, the window size or maximized
' state is written under the current user's registry.
Imports Zenrerix.Core
Imports DevExpress.XtraEditors

Partial Public Class optContracts
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' When Close Button is clicked this method is called to close this form
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This method loads Projects data table from database and set the data sources for slueProject object and RepositoryItemSearchLookUpEditProject object
    ''' </summary>
    Private Sub LoadProjects()
        Dim dt As DataTable

        ' One DataTable instance feeds both editors, so the project editor and the grid column's
        ' in-place editor list identical rows.
        dt = Access.Projects.LoadProjects(SysConnection.ConnectionString)
        slueProject.Properties.DataSource = dt
        RepositoryItemSearchLookUpEditProject.DataSource = dt
    End Sub

    ''' <summary>
    ''' this method loads contractors from the contractors list and set the data sources for slueContractor and RepositoryItemSearchLookUpEditContractor
    ''' </summary>
    Private Sub LoadContractors()

        ' Contractors is read as it stands, with no database call, so both editors show whatever
        ' it holds when this runs.
        slueContractor.Properties.DataSource = Contractors
        RepositoryItemSearchLookUpEditContractor.DataSource = Contractors

    End Sub

    ''' <summary>
    ''' This method loads data of table contract and set the data source for grdContracts gridControl object
    ''' </summary>
    Private Sub LoadContracts()

        Try
            Dim dt As DataTable

            dt = Access.Contracts.List(SysConnection.ConnectionString)
            grdContracts.DataSource = dt
            ' Best-fit runs after binding so column widths follow the newly loaded content.
            GridViewContracts.BestFitColumns()

        Catch ex As Exception
            ' The grid's data source is assigned only after List returns, so on failure the grid
            ' keeps its previous rows.
            XtraMessageBox.Show(String.Format(fa1811, fa1922, ex.Message), fa1927, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub


    Private Sub LoadContractTypes()
        Try
            Dim dt As DataTable
            dt = Access.ContractTypes.List(SysConnection.ConnectionString)

            slueContractType.Properties.DataSource = dt
            ' Sizes the dropdown view's columns to the freshly bound contract types.
            slueContractTypeView.BestFitColumns()
            RepositoryItemSearchLookUpEditContractTypeId.DataSource = dt
        Catch ex As Exception
            Dim dr As DialogResult
            dr = XtraMessageBox.Show(String.Format(fa1811, fa1922, ex.Message), fa1927, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(grdContracts, A.i.hh(35686), 100, True)
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        ' With no focused row, for example an empty grid, the button does nothing.
        If Not IsNothing(GridViewContracts.GetFocusedRow()) Then
            ' The third button, Cancel, is the default, so pressing Enter does not delete; only
            ' Yes proceeds.
            If XtraMessageBox.Show(A.i.hh(35733), A.i.hh(35822), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                Try
                    Dim ContractId As Integer

                    ContractId = GridViewContracts.GetFocusedRowCellValue(colId)
                    ' Besides the contract id, the current user's id and the name looked up for it
                    ' are passed along.
                    Access.Contracts.Delete(ContractId, Access.Persons.GetNameOf(A.k.UserId, SysConnection.ConnectionString), A.k.UserId, SysConnection.ConnectionString)
                    Dim dr As DialogResult
                    dr = XtraMessageBox.Show(A.i.hh(35837), A.i.hh(35888), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                    ' Reload follows the success message; if Delete throws, neither the message
                    ' nor the reload runs.
                    LoadContracts()
                Catch ex As Exception
                    Dim dr As DialogResult
                    dr = XtraMessageBox.Show(String.Format(fa1811, fa1922, ex.Message), fa1927, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                End Try

            End If
        End If
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click

        If Not IsNothing(GridViewContracts.GetFocusedRow()) Then
            Try
                Dim ContractId As Integer
                ContractId = GridViewContracts.GetFocusedRowCellValue(colId)
                Dim editForm As New optContractEdit
                editForm.ContractId = ContractId

                ' The grid reloads only on an OK result; any other result leaves the current rows
                ' in place.
                If editForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    LoadContracts()
                End If
                ' A form shown with ShowDialog is not disposed when it closes, so it is released
                ' here after its result is read.
                editForm.Dispose()

            Catch ex As Exception
                Dim dr As DialogResult
                dr = XtraMessageBox.Show(String.Format(fa1811, fa1922, ex.Message), fa1927, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    Private Sub optContracts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The auto filter row is shown only when the stored setting equals the compared value;
        ' anything else hides it.
        If GetSettingValue(A.i.hh(15823), A.i.hh(15858)) = A.i.hh(15863) Then
            GridViewContracts.OptionsView.ShowAutoFilterRow = True
        Else
            GridViewContracts.OptionsView.ShowAutoFilterRow = False
        End If

        lcgRecurringCost.Enabled = False

        Try

            ' These loads share one Try, so an exception escaping one skips the rest;
            ' LoadContractTypes and LoadContracts catch their own errors, so their failures do not
            ' stop later steps.
            LoadProjects()

            ' The cost kind selector is filled for project expenses.
            CostKindSelector1.LoadData(ExpenseType.Project)

            LoadContractors()

            LoadContractTypes()

            LoadContracts()

        Catch ex As Exception
            Dim dr As DialogResult
            dr = XtraMessageBox.Show(String.Format(fa1811, fa1922, ex.Message), fa1927, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub optContracts_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key or creates it if absent; Using closes it after the write.
        Using key As RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
            If (Me.WindowState = FormWindowState.Maximized) Then

                key.SetValue(A.i.hh(35642), A.i.hh(15789)) ' Form was maximized
            Else

                ' Width and height go into the same value name as the maximized marker, so each
                ' close keeps only one of the two.
                key.SetValue(A.i.hh(35642), String.Format(A.i.hh(15808), Me.Width, Me.Height)) ' Form was not maximized
            End If
        End Using
    End Sub

    Private Sub btnMoreInfo_Click(sender As Object, e As EventArgs) Handles btnMoreInfo.Click
        If Not IsNothing(GridViewContracts.GetFocusedRow()) Then
            Try
                Dim ContractId As Integer
                ContractId = GridViewContracts.GetFocusedRowCellValue(colId)
                Dim moreInfoForm As New optGeneralMoreInfo
                ' The info form gets the contract id together with a kind value telling it what
                ' type of object the id refers to.
                moreInfoForm.objID = ContractId
                moreInfoForm.objKind = A.i.hh(35903)
                moreInfoForm.ShowDialog()
                moreInfoForm.Dispose()
            Catch ex As Exception
                Dim dr As DialogResult
                dr = XtraMessageBox.Show(String.Format(fa1811, fa1922, ex.Message), fa1927, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    Private Sub slueContractType_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles slueContractType.ButtonClick
        Try
            ' Only the Ellipsis-kind button opens the contract type manager. Other buttons of the
            ' editor fall through and do nothing here.
            If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis Then
                Using typesForm As New mngContractTypes
                Dim dr As DialogResult
                dr = typesForm.ShowDialog
                End Using
                ' Reload runs whatever result the manager returned, so edits made there reach both
                ' contract type editors.
                LoadContractTypes()
            End If
        Catch ex As Exception
            Dim dr As DialogResult
            dr = XtraMessageBox.Show(String.Format(fa1811, fa1922, ex.Message), fa1927, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

End Class
