' A Windows form for managing check books. It fills two account lists, shows the check book table
' in a grid, adds new books from the input fields, and writes grid edits and deletions back when
' asked. dtCheckBook is the state they share: LoadCheckBooks replaces it after each add and each
' save, so pending row changes must be saved before that reload. RowDeleting lets a row be removed
' only when CheckBooks.UsedInIssuedChecks returns False, and the save loop turns row states into
' Delete or Edit calls. Focusing a row loads its issued cheques into a second grid, which the
' related-cheques print uses, and closing stores the window size in the registry.
Imports Persia
Imports Zenrerix.Core.Access
Imports Microsoft.Win32
Imports System.ComponentModel
Imports Zenrerix.Core
Imports Zenrerix.Code
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Public Class optCheckBooks

#Region "Private variables"
    ''' <summary>
    ''' Table bound to grdCheckBooks; its row states are the only record of unsaved grid edits and
    ''' deletions until btnSaveChanges_Click sends them.
    ''' </summary>
    Dim dtCheckBook As DataTable
    ''' <summary>
    ''' Set True by RowUpdated and cleared after a successful save.
    ''' </summary>
    Private IsChanged As Boolean = False
#End Region

#Region "Constructor"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "Button Handlers"
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub LoadCheckBooks()
        Try
            ' A new table replaces the bound one, dropping any Deleted or Modified row states. If
            ' the call throws, the message is shown and the old table stays bound.
            dtCheckBook = CheckBooks.List(0, DBUtil.ConnectionString)
            grdCheckBooks.DataSource = dtCheckBook
            GridViewCheckBooks.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Resources.LoadEntityInformationError, Resources.CheckBooks, ex.Message),
                Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(grdCheckBooks, "", 100, False)
    End Sub

    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        ' When validation fails, nothing is created and only the warning is shown.
        If DxValidationProvider1.Validate Then
            Try
                Dim newCheckBook As New CheckBook
                newCheckBook.AccountID = cmbAccount.EditValue
                newCheckBook.EndNumber = CInt(SpinEditEndNumber.Value)
                newCheckBook.IssueDate = PersianDatePickerIssueDate.PersianText.Text
                newCheckBook.StartNumber = CInt(SpinEditStartNumber.Value)
                newCheckBook.Title = txtTitle.Text
                ' A fee above zero is passed to Add; zero or a negative value such as -5 is sent
                ' as 0.
                If CalcEditKarmozd.Value > 0 Then
                    Dim result As Integer = CheckBooks.Add(newCheckBook, AppSession.CurrentUser, DBUtil.ConnectionString, CalcEditKarmozd.Value)
                Else
                    Dim result As Integer = CheckBooks.Add(newCheckBook, AppSession.CurrentUser, DBUtil.ConnectionString, 0)
                End If
                ' The reload makes the new book appear in the grid, then the form switches to page
                ' index 1 and shows the success flyout.
                LoadCheckBooks()
                TabPane1.SelectedPageIndex = 1
                lblMessage.Text = "عملیات با موفقیت انجام شد."
                FlyoutPanel1.ShowPopup()
                ' Only title and number range are reset; account, issue date and fee keep their
                ' values for the next entry.
                txtTitle.Text = ""
                SpinEditStartNumber.Value = 1
                SpinEditEndNumber.Value = 1
            Catch ex As Exception
                Dim res As DialogResult = XtraMessageBox.Show(String.Format(Resources.LoadEntityInformationError, Resources.CheckBooks, ex.Message),
                                Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        Else
            Dim res As DialogResult = XtraMessageBox.Show(Resources.CheckStatesErrorMessage, Resources.Warning,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub
#End Region

#Region "Form Closing Handler"
    Private Sub optCheckBooks_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key or creates it. A maximized window stores the maximized
        ' marker; otherwise the size is stored as text such as "W=800;H=600".
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(ConfigurationBase.RegistryPath)
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("optCheckBooks", ConfigurationBase.WindowStateMaximized)
            Else
                key.SetValue("optCheckBooks", String.Format("W={0};H={1}", Me.Width, Me.Height))
            End If
        End Using
    End Sub
#End Region

#Region "Form Loading Handler"
    Private Sub optCheckBooks_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The auto-filter row is shown only when the stored setting equals the true state; the
            ' false state is the default when the setting is missing.
            If A.l.SettingValue(ConfigurationBase.TransfersViewAutoFilter, ConfigurationBase.ApplicationFalseState) = ConfigurationBase.ApplicationTrueState Then
                GridViewCheckBooks.OptionsView.ShowAutoFilterRow = True
            Else
                GridViewCheckBooks.OptionsView.ShowAutoFilterRow = False
            End If
            Dim currentUsername As String = A.l.SettingValue(ConfigurationBase.AccountsName, ConfigurationBase.DefaultAccountName)
            ' The fee field stays disabled while the account name setting still holds its default
            ' value.
            If currentUsername = ConfigurationBase.DefaultAccountName Then
                lciKarmozd.Enabled = False
            End If

            ' The input combo gets the list fetched with True and the grid's account editor gets
            ' the list fetched with False. Items are appended without clearing, so this relies on
            ' Load running once.
            Dim accountList As List(Of Account) = Accounts.GetAccounts(DBUtil.ConnectionString, True)
            Dim i As Integer
            For i = 0 To accountList.Count - 1
                Dim newAccount As New ImageComboBoxItem
                newAccount.Description = accountList(i).Name
                newAccount.Value = accountList(i).Id
                Dim added As System.Int32 = cmbAccount.Properties.Items().Add(newAccount)
            Next

            accountList = Accounts.GetAccounts(DBUtil.ConnectionString, False)
            For i = 0 To accountList.Count - 1
                Dim newAccount As New ImageComboBoxItem
                newAccount.Description = accountList(i).Name
                newAccount.Value = accountList(i).Id
                Dim added As System.Int32 = RepositoryItemImageComboBoxAccounts.Items().Add(newAccount)
            Next

            LoadCheckBooks()
        Catch ex As Exception
            Dim res As DialogResult = XtraMessageBox.Show(String.Format(Resources.LoadEntityInformationError, Resources.CheckBooks, ex.Message),
                                Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ' After any failure here, the check book grid is not loaded.
            Exit Sub
        End Try
    End Sub
#End Region

#Region "Save Changes Handler"

    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        ' Deleted rows still count in Rows until changes are accepted, so a table whose rows were
        ' all deleted still reaches the loop.
        If dtCheckBook Is Nothing OrElse dtCheckBook.Rows.Count = 0 Then
            Exit Sub
        End If

        GridViewCheckBooks.ClearColumnsFilter()
        Try
            Dim affectedCheckBookId As Integer
            For i As Integer = 0 To dtCheckBook.Rows.Count - 1


                ' Added and Unchanged rows are skipped. If a call throws, rows handled earlier are
                ' already written, but the table is not reloaded, so they keep their states.
                Select Case dtCheckBook.Rows(i).RowState
                    Case DataRowState.Deleted
                        ' A Deleted row throws on access to its current version, so the Id is read
                        ' from the Original version.
                        affectedCheckBookId = dtCheckBook.Rows(i)("Id", DataRowVersion.Original)
                        CheckBooks.Delete(affectedCheckBookId, AppSession.CurrentUser, DBUtil.ConnectionString)
                    Case DataRowState.Modified
                        Dim changedCheckBook As New CheckBook
                        ' The ChequeBookRef column supplies the account of the edited book.
                        changedCheckBook.AccountID = dtCheckBook.Rows(i)("ChequeBookRef")
                        changedCheckBook.Title = dtCheckBook.Rows(i)("Title")
                        changedCheckBook.IssueDate = dtCheckBook.Rows(i)("IssueDate")
                        changedCheckBook.StartNumber = dtCheckBook.Rows(i)("StartNumber")
                        changedCheckBook.EndNumber = dtCheckBook.Rows(i)("EndNumber")

                        Dim result As Boolean = CheckBooks.Edit(dtCheckBook.Rows(i)("Id"), changedCheckBook, AppSession.CurrentUser, DBUtil.ConnectionString)
                End Select
            Next
            ' The flag is cleared and the table reloaded only after every row was sent without an
            ' exception.
            lblMessage.Text = Resources.ModifyResultMessage
            FlyoutPanel1.ShowPopup()
            IsChanged = False
            LoadCheckBooks()
        Catch ex As Exception
            Dim res As DialogResult = XtraMessageBox.Show(String.Format(Resources.LoadEntityInformationError, Resources.CheckBooks, ex.Message),
                            Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

#Region "Grid Change, Delete Handlers"
    Private Sub GridViewCheckBooks_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewCheckBooks.RowUpdated
        IsChanged = True
    End Sub

    Private Sub GridViewCheckBooks_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles GridViewCheckBooks.RowDeleting
        Try
            ' The grid removes the row only when this check returns False. An in-use book cancels
            ' with an info message, and any exception also cancels the delete.
            If CheckBooks.UsedInIssuedChecks(CInt(e.Row("Id")), DBUtil.ConnectionString) Then
                Dim res As DialogResult = XtraMessageBox.Show(Resources.CostumersRemoeWarning, Resources.Info,
                                    MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                e.Cancel = True
            End If
        Catch ex As Exception
            e.Cancel = True
            Dim res As DialogResult = XtraMessageBox.Show(String.Format(Resources.LoadEntityInformationError, Resources.CheckBooks, ex.Message),
                                Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

#Region "GridView Focus Changed Handlers"
    Private Sub GridViewCheckBooks_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles GridViewCheckBooks.FocusedRowObjectChanged
        Try
            If Not IsNothing(GridViewCheckBooks.GetFocusedRow) Then

                ' Issued cheques are fetched for the focused book's Id, with every other filter
                ' argument fixed, and the second grid is rebound each time focus moves.
                grdIssuedCheques.DataSource = IssuedCheques.LoadIssuedCheques(DBUtil.ConnectionString, 0, GridViewCheckBooks.GetFocusedRowCellValue(colId), False, "", "", "", "", "", "", True, False)
                grdViewIssuedCheques.BestFitColumns()
            End If

        Catch ex As Exception
            Dim res As DialogResult = XtraMessageBox.Show(String.Format(Resources.LoadEntityInformationError, Resources.CheckBooks, ex.Message),
                              Resources.ErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
#End Region

    Private Sub btnPrintRelatedCheques_Click(sender As Object, e As EventArgs) Handles btnPrintRelatedCheques.Click
        ' With no focused row nothing is printed. The print title is the resource prefix joined to
        ' the focused book's title.
        If IsNothing(GridViewCheckBooks.GetFocusedRow) Then
            Exit Sub
        End If
        A.l.ShowPrintPreview(grdIssuedCheques, Resources.IssuedChecksPrintTitle & GridViewCheckBooks.GetFocusedRowCellValue(colTitle), 100, False)
    End Sub
End Class
