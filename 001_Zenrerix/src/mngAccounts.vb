' Lets the user edit the list of accounts in a grid bound to an in-memory DataTable, then writes
' the edits to the database. Grid events set a changed flag and enforce rules while editing.
' SaveChanges walks each row's RowState and sends inserts, deletes and updates through Accounts.
' Saving from the button reloads the table afterwards. Closing with unsaved edits asks whether to
' save first.
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls

Public Class mngAccounts

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Set by the grid's update and delete events and cleared only after SaveChanges finishes;
    ''' FormClosing reads it to decide whether to prompt.
    ''' </summary>
    Private changed As Boolean = False
    Private dt As New DataTable
    ''' <summary>
    ''' Row count captured once on load; the save button compares it with the reloaded count.
    ''' </summary>
    Private nRows As Integer = 0
    Private Sub GridViewAccounts_RowUpdated(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewAccounts.RowUpdated
        changed = True
    End Sub
    Private Sub GridViewAccounts_RowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs) Handles GridViewAccounts.RowDeleted
        changed = True
    End Sub

    Private Sub SaveChanges()
        Try
            Dim adminId As Integer = Convert.ToInt32(A.l.SettingValue("Admin", "0"))
            ' Loops by index because deleted rows stay in the collection, marked Deleted, until
            ' their changes are accepted, so this loop still sees them.
            For i As Integer = 0 To dt.Rows.Count - 1
                Select Case dt.Rows(i).RowState
                    Case DataRowState.Added
                        Dim account As New Account
                        ' A new row with a null Enabled is saved as enabled, and a null
                        ' InitialAmount as 0.
                        If Not IsDBNull(dt.Rows(i)("Enabled")) Then
                            account.Enabled = dt.Rows(i)("Enabled")
                        Else : account.Enabled = True
                        End If
                        If Not IsDBNull(dt.Rows(i)("InitialAmount")) Then
                            account.InitialAmount = dt.Rows(i)("InitialAmount")
                        Else : account.InitialAmount = 0
                        End If
                        account.Name = dt.Rows(i)("Name")
                        Dim r As Integer = Accounts.Insert(account, CurrentUser, connection.ConnectionString)
                        dt.Rows(i).AcceptChanges()
                    Case DataRowState.Deleted
                        ' A deleted row's current values cannot be read, so the Id comes from the
                        ' Original version.
                        Accounts.Delete(CInt(dt.Rows(i)("Id", DataRowVersion.Original)), CurrentUser, connection.ConnectionString)
                    Case DataRowState.Modified
                        ' Edits to the row whose Id equals adminId are never sent, so changes to
                        ' that account are dropped without a message.
                        If dt.Rows(i)("Id") <> adminId Then
                            Dim container As New Account
                            If Not IsDBNull(dt.Rows(i)("Enabled")) Then
                                container.Enabled = dt.Rows(i)("Enabled")
                            End If
                            container.Id = dt.Rows(i)("Id")
                            If Not IsDBNull(dt.Rows(i)("InitialAmount")) Then
                                container.InitialAmount = dt.Rows(i)("InitialAmount")
                            Else : container.InitialAmount = 0
                            End If
                            container.Name = dt.Rows(i)("Name")
                            Accounts.Update(container, CurrentUser, connection.ConnectionString)
                        End If

                End Select
            Next
            changed = False
        Catch ex As Exception
            ' Any failing database call stops the loop, so rows before it are already stored and
            ' the rest are not; changed stays True.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub BindDataSource()
        Try
            ' Replaces the table with a fresh one from the database, so any earlier row states are
            ' lost.
            dt = Accounts.List(connection.ConnectionString)
            grdZaribTabaghat.DataSource = dt
            ' Drops pending changes in the loaded table, so SaveChanges only acts on edits made
            ' after this load.
            dt.RejectChanges()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("خطا در {0}: {1}", "عملیات", ex.Message), "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click

        Try
            Call SaveChanges()
            ' The panel is shown only if SaveChanges did not throw.
            FlyoutPanel1.ShowPopup()
            ' Reloads so the grid shows the stored rows and every row state starts over as
            ' unchanged.
            Call BindDataSource()
            ' nRows is the count at load, so this only switches on when the form opened with fewer
            ' than two accounts and now has at least two.
            If nRows < 2 And dt.Rows.Count > 1 Then
                Settings.SetSettingValue("EnableMultiAcounts", "True", CurrentUser, connection.ConnectionString)
                ' Re-reads all settings so the cached AllSettings includes the value just written.
                AllSettings = Settings.GetAllSettingValues(connection.ConnectionString)
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("خطا در {0}: {1}", "عملیات", ex.Message), "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub GridViewAccounts_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewAccounts.ValidateRow

        ' Catches rows whose name was never entered, which stay DBNull. The editor check below
        ' handles names cleared to an empty string.
        If IsDBNull(GridViewAccounts.GetRowCellValue(e.RowHandle, colName)) Then
            e.Valid = False
            GridViewAccounts.SetColumnError(colName, "لطفا نام را برای این ردیف مشخص کنید")
        End If

    End Sub

    Private Sub GridViewAccounts_ValidatingEditor(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs) Handles GridViewAccounts.ValidatingEditor

        If e.Value IsNot Nothing AndAlso Not IsDBNull(e.Value) Then
            If e.Value.ToString.Length > 0 Then Exit Sub
        End If
        ' Uses the column's control name, so the check depends on the name column being named
        ' colName.
        Dim fieldName As String = GridViewAccounts.FocusedColumn.Name
        Select Case fieldName
            Case "colName"
                e.Valid = False
                e.ErrorText = "نام حساب نمی‌تواند خالی باشد"
        End Select

    End Sub

    Private Sub GridViewAccounts_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewAccounts.InitNewRow
        ' New rows start with an initial amount of 0 rather than null.
        GridViewAccounts.SetRowCellValue(e.RowHandle, "InitialAmount", 0)
    End Sub

    Private Sub GridViewAccounts_RowDeleting(sender As Object, e As DevExpress.Data.RowDeletingEventArgs) Handles GridViewAccounts.RowDeleting
        Dim _id As Integer
        ' The in-use check runs first. Cancelling here stops the delete, so RowDeleted never fires
        ' and changed is not set.
        If Accounts.IsUsed(CInt(GridViewAccounts.GetRowCellValue(e.RowHandle, "Id")), connection.ConnectionString) Then
            e.Cancel = True
            XtraMessageBox.Show("این حساب استفاده شده است و قابل حذف نیست", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)

        Else
            _id = Convert.ToInt32(A.l.SettingValue("Admin", "0"))
            ' Compared with late binding, so an Id equal to the admin setting (default 0) blocks
            ' the delete.
            If GridViewAccounts.GetRowCellValue(e.RowHandle, "Id") = _id Then
                e.Cancel = True
                XtraMessageBox.Show("حساب پیش‌فرض قابل حذف نیست", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End If

    End Sub

    Private Sub mngAccounts_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If changed Then
            Dim res As DialogResult = XtraMessageBox.Show("آیا تغییرات ذخیره شود؟", "ذخیره", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            Select Case res
                Case DialogResult.Yes
                    Try
                        ' Saves without reloading the grid, since the form is about to close.
                        Call SaveChanges()
                        XtraMessageBox.Show("تغییرات با موفقیت ذخیره شد.", "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                    Catch ex As Exception
                        XtraMessageBox.Show(String.Format("خطا در {0}: {1}", "عملیات", ex.Message), "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        ' A failed save keeps the form open so the unsaved edits are not lost.
                        e.Cancel = True
                    End Try
                ' Lets the form close and discards the edits.
                Case DialogResult.No

                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
    End Sub

    Private Sub mngAccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call BindDataSource()
        ' Taken right after the first load, so nRows is the number of stored accounts when the
        ' form opened.
        nRows = dt.Rows.Count
    End Sub
End Class
