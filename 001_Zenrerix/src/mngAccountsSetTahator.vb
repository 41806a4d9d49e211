' A dialog for choosing which account is stored in the "Takhire_Vamhozane" setting. On load,
' fillComboBox lists a none entry with value 0 followed by the accounts from Accounts.GetAccounts.
' It preselects any account whose name contains either of two fixed strings. btnSaveChanges_Click
' turns the selection into an account id, creating an account when the selection is 0. It then
' writes the setting, refreshes the cached settings and closes with OK. If the account list is
' empty, the load path calls the save handler itself, so the dialog can finish without any user
' input.
Imports Zenrerix.Core.Access
Public Class mngAccountsSetTahator

    ' Prevent unwanted changes
    Private allowChange As Boolean = False

    ' Data Tables
    Private tblAccount As New DataTable
    Private selectedRow As Integer = 0


    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub


    ''' <summary>
    ''' Walks every row of tblAccount and acts only on Added rows (Accounts.Insert) and Modified
    ''' rows (Accounts.Update). Unchanged and Deleted rows are skipped. For a new row, a null col_12
    ''' becomes Enabled True and a null col_17 becomes InitialAmount 0. After the loop, allowChange
    ''' is reset to False.
    ''' </summary>
    Private Sub saveAccountChanges()
        Try

            With tblAccount

                ' Loop through added and modified rows
                For i = 0 To .Rows.Count - 1
                    Select Case .Rows(i).RowState
                        Case DataRowState.Added

                            ' Create a new Account object and set the data from the table
                            Dim currentAccount As New Account

                            If Not IsDBNull(.Rows(i).Item("col_12")) Then
                                currentAccount.Enabled = .Rows(i).Item("col_12")
                            Else
                                currentAccount.Enabled = True
                            End If
                            If Not IsDBNull(.Rows(i).Item("col_17")) Then
                                currentAccount.InitialAmount = .Rows(i).Item("col_17")
                            Else
                                currentAccount.InitialAmount = 0
                            End If
                            currentAccount.Name = .Rows(i).Item("col_6")

                            ' Save changes to database
                            Accounts.Insert(currentAccount, CurrentUser, CurrentGlobalSettings.ConnectionString)

                        Case DataRowState.Modified

                            ' Create a new Account object and set the data from the table
                            Dim currentAccount As New Account

                            ' For modified rows, a null col_12 leaves Enabled at whatever a new
                            ' Account holds, whereas added rows default it to True.
                            If Not IsDBNull(.Rows(i).Item("col_12")) Then
                                currentAccount.Enabled = .Rows(i).Item("col_12")
                            End If
                            ' col_2 supplies the Id that Update uses to find the existing record;
                            ' added rows never read it.
                            currentAccount.Id = .Rows(i).Item("col_2")
                            If Not IsDBNull(.Rows(i).Item("col_17")) Then
                                currentAccount.InitialAmount = .Rows(i).Item("col_17")
                            Else
                                currentAccount.InitialAmount = 0
                            End If
                            currentAccount.Name = .Rows(i).Item("col_6")

                            ' Save changes to database
                            Accounts.Update(currentAccount, CurrentUser, CurrentGlobalSettings.ConnectionString)

                    End Select
                Next

                ' Changes are saved so no changes have been made in the mean time!
                allowChange = False

            End With

        Catch ex As Exception
            ' Callers receive a plain Exception that carries only the original message text.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub fillComboBox()
        Try
            cmbAccounts.Properties.Items.Clear()

            ' Value 0 is the value btnSaveChanges_Click checks for to create a new account instead
            ' of using an existing id.
            Dim itemOther As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            itemOther.Description = "هیچ کدام"
            itemOther.Value = 0
            Dim item As DevExpress.XtraEditors.Controls.ImageComboBoxItem = itemOther

            ' Add a none item first
            cmbAccounts.Properties.Items.Add(item)

            Dim accountList As List(Of Account) = Accounts.GetAccounts(CurrentGlobalSettings.ConnectionString, True)
            For i = 0 To accountList.Count - 1
                item = New DevExpress.XtraEditors.Controls.ImageComboBoxItem

                item.Description = accountList(i).Name
                item.Value = accountList(i).Id

                Dim selectedIndex As Integer = cmbAccounts.Properties.Items.Add(item)
                ' Each match overwrites EditValue, so when several names match, the last matching
                ' account in list order is selected. With no match, EditValue is not set by this
                ' loop.
                If (accountList(i).Name.Contains("خزانه")) Or (accountList(i).Name.Contains("خزینه")) Then
                    cmbAccounts.EditValue = accountList(i).Id
                End If
            Next

            ' With no accounts at all, the handler is invoked directly with selection 0.
            ' Validation permitting, this inserts a new account, stores its id and closes the form
            ' while it is still loading.
            If accountList.Count = 0 Then
                cmbAccounts.EditValue = 0
                btnSaveChanges_Click(btnSaveChanges, EventArgs.Empty)
            End If

        Catch ex As Exception
            ' Load errors are only shown to the user; the form stays open with whatever items were
            ' added before the failure.
            DevExpress.XtraEditors.XtraMessageBox.Show(
                String.Format("{0}: {1}",
                            "خطا",
                            ex.Message),
                            "پیام خطا",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error,
                            MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnSaveChanges_Click(ByVal sender As System.Object,
                                     ByVal e As System.EventArgs) Handles btnSaveChanges.Click

        Try
            ' When validation fails, nothing is saved and the dialog stays open.
            If DxValidationProvider1.Validate() Then
                Dim accountId As Integer = 0
                ' A selection of 0 (the none item) means create an account. For example, choosing
                ' the none entry inserts an enabled account with InitialAmount 0 and the name
                ' literal below, and its new id becomes accountId.
                If cmbAccounts.EditValue = 0 Then

                    Dim currentAccount As New Account

                    currentAccount.Enabled = True
                    currentAccount.InitialAmount = 0
                    currentAccount.Name = "خزانه"
                    ' The id returned by Insert is what gets stored in the setting.
                    accountId = Accounts.Insert(currentAccount, CurrentUser, CurrentGlobalSettings.ConnectionString)
                Else
                    accountId = cmbAccounts.EditValue
                End If

                ' The id is stored as text, so for example account 7 is saved as "7".
                Zenrerix.Core.Access.Settings.SetSettingValue("Takhire_Vamhozane", CStr(accountId), CurrentUser, CurrentGlobalSettings.ConnectionString)

                ' Reloads all settings so the cached LastReadSettings reflects the value just
                ' written.
                A.l.LastReadSettings = Zenrerix.Core.Access.Settings.GetAllSettingValues(CurrentGlobalSettings.ConnectionString)
                DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If

        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(
                String.Format("{0}: {1}",
                            "خطا",
                            ex.Message),
                            "پیام خطا",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error,
                            MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub mngAccounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fillComboBox()
    End Sub

    Private Sub mngAccounts_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' While DialogResult is Abort, every close attempt is cancelled, so the form stays open
        ' until the result changes.
        If DialogResult = DialogResult.Abort Then
            e.Cancel = True
        End If
    End Sub
End Class
