' Lists issued cheques in a DevExpress grid, filtered by account, three date ranges and two
' toggles, checks edits made in that grid, and writes pending edits back when the form closes.
' Load fills the account combo and the grid's account and check-book editors, copies preset filter
' values from the form's members into the filter controls, and then clicks btnList. RefreshForm
' turns each period combo into a pair of Persian date strings and reloads _issuedChequesDatatable,
' which the grid edits in place. On closing, the window size is stored in the registry. When
' ChangesDone is set, deleted and modified rows of that table become entities for one
' IssuedCheques.BatchEdit call.
Option Strict On
Option Explicit On
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses

Partial Public Class optIssuedCheques
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarations"

    ''' <summary>
    ''' Decides whether FormClosing offers to save. A successful save clears it, and a failed save
    ''' leaves it set.
    ''' </summary>
    Dim ChangesDone As Boolean
    ''' <summary>
    ''' The table bound to the grid by RefreshForm. The grid edits its rows in place, and
    ''' FormClosing reads their RowState and values to build the batch.
    ''' </summary>
    Dim _issuedChequesDatatable As DataTable

#End Region

#Region "Designer"

#End Region

#Region "Close"

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

#Region "Banks"

    Private Sub FillCheckBooks()
        ' The loaded check books become the data source of the grid's search-lookup editor. Load
        ' calls this after the account items are added.
        Dim data As DataTable = CheckBooks.List(0, A.l.Connection.ConnectionString)
        RepositoryItemSearchLookUpEditCheckBooks.DataSource = data
    End Sub

#End Region

#Region "Form Events"

    Private Sub optIssuedCheques_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try
            ' A stored setting is compared with a fixed value to decide whether the grid shows its
            ' auto-filter row.
            If A.l.SettingValue(A.i.hh(15823), A.i.hh(15858)) = A.i.hh(15863) Then
                grdViewIssuedCheques.OptionsView.ShowAutoFilterRow = True
            Else
                grdViewIssuedCheques.OptionsView.ShowAutoFilterRow = False
            End If

            ' The combo is cleared first so that each load rebuilds its item list from scratch.
            cmbAccounts.Properties.Items.Clear()
            Dim accountList As List(Of Account) = Accounts.GetAccounts(A.l.Connection.ConnectionString, False)
            With cmbAccounts.Properties.Items
                ' The first item, with value 0, exists only in cmbAccounts and not in the two grid
                ' editors. A Nothing EditValue converted with CType later also gives 0.
                Dim ImageComboboxItem2 As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                ImageComboboxItem2.Description = A.i.hh(2990)
                ImageComboboxItem2.Value = 0
                .Add(ImageComboboxItem2)
                ' Each account item is one object added to three collections: the filter combo,
                ' the grid's account editor and the check-book account editor. All three therefore
                ' show the same names for the same Ids.
                For k As Integer = 0 To accountList.Count - 1
                    ImageComboboxItem2 = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                    ImageComboboxItem2.Description = accountList(k).Name
                    ImageComboboxItem2.Value = accountList(k).Id
                    .Add(ImageComboboxItem2)
                    Me.RepositoryItemImageComboBoxAccounts2.Items.Add(ImageComboboxItem2)
                    Me.RepositoryItemImageComboBoxAccounts4Checkbooks.Items.Add(ImageComboboxItem2)
                Next
            End With

            'fill banks
            FillCheckBooks()

            ' Set only after the items exist, so the value can match an item's Value.
            cmbAccounts.EditValue = AccountId
            If WithAccountTransfer Then
                tsWithAccountTransfer.IsOn = True
            End If

            ' Either bound being non-empty selects index 6, the specific-range case in
            ' RefreshForm. Both pickers are filled even if one bound is empty, and that side then
            ' stays blank. The same pattern follows for pay and vosool dates.
            If CheckDateDurationstart <> "" Or CheckDateDurationEnd <> "" Then
                cmbCheckDatePeriod.SelectedIndex = 6
                PersianDatePickerCheckDateFrom.PersianText.Text = CheckDateDurationstart
                PersianDatePickerCheckDateTo.PersianText.Text = CheckDateDurationEnd
            End If

            If PayDateDurationstart <> "" Or PayDateDurationEnd <> "" Then
                cmbPayDatePeriod.SelectedIndex = 6
                PersianDatePickerPayDateFrom.PersianText.Text = PayDateDurationstart
                PersianDatePickerPayDateTo.PersianText.Text = PayDateDurationEnd
            End If

            If VosoolDateDurationstart <> "" Or VosoolDateDurationEnd <> "" Then
                cmbVosoolDatePeriod.SelectedIndex = 6
                PersianDatePickerVosoolDateFrom.PersianText.Text = VosoolDateDurationstart
                PersianDatePickerVosoolDateTo.PersianText.Text = VosoolDateDurationEnd
            End If

            ' Set before the btnList click so that the first listing already uses the preset
            ' toggle.
            tsWithNotVosooled.IsOn = WithNotVosooled

            'Display all cheques
            btnList.PerformClick()


        Catch ex As Exception
            ' Any failure while preparing the form is shown as a message, and the form stays open
            ' with whatever was filled before the error.
            Dim dr As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#End Region

#Region "List"

    ''' <summary>
    ''' Rebuilds the listing from the current filter controls. Each period combo maps to a start and
    ''' end string, which LoadIssuedCheques receives together with the account and the two toggles.
    ''' </summary>
    Private Sub RefreshForm()
        Try

            ' All six bounds start empty. If a combo's SelectedIndex matches no case, for example
            ' -1 with nothing selected, both of its bounds are passed as empty strings.
            Dim DurationStartCheckDate As String = ""
            Dim DurationEndCheckDate As String = ""
            Dim DurationStartPayDate As String = ""
            Dim DurationEndPayDate As String = ""
            Dim DurationStartVosoolDate As String = ""
            Dim DurationEndVosoolDate As String = ""

            ' Read once so that all three ranges end on the same day.
            Dim today As DateTime = Now

            Select Case cmbCheckDatePeriod.SelectedIndex
                Case 0 'Today
                    DurationStartCheckDate = PersianTools.GetPersianDate(today)
                    DurationEndCheckDate = PersianTools.GetPersianDate(today)

                Case 1 'Last week
                    DurationStartCheckDate = PersianTools.GetPersianDate(today.AddDays(-7))
                    DurationEndCheckDate = PersianTools.GetPersianDate(today)

                ' AddMonths clamps to the last valid day. On the 31st of a month that follows a
                ' 30-day month, the start falls on the 30th of the previous month.
                Case 2 'Last month
                    DurationStartCheckDate = PersianTools.GetPersianDate(today.AddMonths(-1))
                    DurationEndCheckDate = PersianTools.GetPersianDate(today)

                Case 3 'Last 3 month
                    DurationStartCheckDate = PersianTools.GetPersianDate(today.AddMonths(-3))
                    DurationEndCheckDate = PersianTools.GetPersianDate(today)

                Case 4 'Last 6 month
                    DurationStartCheckDate = PersianTools.GetPersianDate(today.AddMonths(-6))
                    DurationEndCheckDate = PersianTools.GetPersianDate(today)

                ' A year back is built as AddMonths(-12), so the same clamping applies near the
                ' end of a month.
                Case 5 'Last Year
                    DurationStartCheckDate = PersianTools.GetPersianDate(today.AddMonths(-12))
                    DurationEndCheckDate = PersianTools.GetPersianDate(today)

                ' The picker texts are passed exactly as typed, with no parsing or check that From
                ' is before To.
                Case 6 'Specific Range
                    DurationStartCheckDate = PersianDatePickerCheckDateFrom.PersianText.Text
                    DurationEndCheckDate = PersianDatePickerCheckDateTo.PersianText.Text

            End Select

            Select Case cmbPayDatePeriod.SelectedIndex
                Case 0 'Today
                    DurationStartPayDate = PersianTools.GetPersianDate(today)
                    DurationEndPayDate = PersianTools.GetPersianDate(today)

                Case 1 'Last week
                    DurationStartPayDate = PersianTools.GetPersianDate(today.AddDays(-7))
                    DurationEndPayDate = PersianTools.GetPersianDate(today)

                Case 2 'Last month
                    DurationStartPayDate = PersianTools.GetPersianDate(today.AddMonths(-1))
                    DurationEndPayDate = PersianTools.GetPersianDate(today)

                Case 3 'Last 3 month
                    DurationStartPayDate = PersianTools.GetPersianDate(today.AddMonths(-3))
                    DurationEndPayDate = PersianTools.GetPersianDate(today)

                Case 4 'Last 6 month
                    DurationStartPayDate = PersianTools.GetPersianDate(today.AddMonths(-6))
                    DurationEndPayDate = PersianTools.GetPersianDate(today)

                Case 5 'Last Year
                    DurationStartPayDate = PersianTools.GetPersianDate(today.AddMonths(-12))
                    DurationEndPayDate = PersianTools.GetPersianDate(today)

                Case 6 'Specific Range
                    DurationStartPayDate = PersianDatePickerPayDateFrom.PersianText.Text
                    DurationEndPayDate = PersianDatePickerPayDateTo.PersianText.Text

            End Select

            Select Case cmbVosoolDatePeriod.SelectedIndex
                Case 0 'Today
                    DurationStartVosoolDate = PersianTools.GetPersianDate(today)
                    DurationEndVosoolDate = PersianTools.GetPersianDate(today)

                Case 1 'Last week
                    DurationStartVosoolDate = PersianTools.GetPersianDate(today.AddDays(-7))
                    DurationEndVosoolDate = PersianTools.GetPersianDate(today)

                Case 2 'Last month
                    DurationStartVosoolDate = PersianTools.GetPersianDate(today.AddMonths(-1))
                    DurationEndVosoolDate = PersianTools.GetPersianDate(today)

                Case 3 'Last 3 month
                    DurationStartVosoolDate = PersianTools.GetPersianDate(today.AddMonths(-3))
                    DurationEndVosoolDate = PersianTools.GetPersianDate(today)

                Case 4 'Last 6 month
                    DurationStartVosoolDate = PersianTools.GetPersianDate(today.AddMonths(-6))
                    DurationEndVosoolDate = PersianTools.GetPersianDate(today)

                Case 5 'Last Year
                    DurationStartVosoolDate = PersianTools.GetPersianDate(today.AddMonths(-12))
                    DurationEndVosoolDate = PersianTools.GetPersianDate(today)

                Case 6 'Specific Range
                    DurationStartVosoolDate = PersianDatePickerVosoolDateFrom.PersianText.Text
                    DurationEndVosoolDate = PersianDatePickerVosoolDateTo.PersianText.Text

            End Select

            ' The focused handle is saved before rebinding and restored afterwards, so the focus
            ' stays at the same position in the reloaded grid.
            Dim FocusedRowHandle As Integer = grdViewIssuedCheques.FocusedRowHandle
            _issuedChequesDatatable = New DataTable
            ' CType turns a Nothing EditValue into 0, the value of the first combo item.
            _issuedChequesDatatable = IssuedCheques.LoadIssuedCheques(A.l.Connection.ConnectionString, CType(cmbAccounts.EditValue, Integer), 0, False, DurationStartCheckDate, DurationEndCheckDate, DurationStartPayDate, DurationEndPayDate, DurationStartVosoolDate, DurationEndVosoolDate, tsWithNotVosooled.IsOn, tsWithAccountTransfer.IsOn)
            grdIssuedCheques.DataSource = _issuedChequesDatatable
            ' Column widths are refitted on each reload to match the new content.
            grdViewIssuedCheques.BestFitColumns()
            grdViewIssuedCheques.FocusedRowHandle = FocusedRowHandle

        Catch ex As Exception
            Dim dr As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#End Region

#Region "Reset"

    ''' <summary>
    ''' Unbinds the grid only. _issuedChequesDatatable still holds the last loaded table and its
    ''' pending changes.
    ''' </summary>
    Private Sub RefreshGridFilter()
        grdIssuedCheques.DataSource = Nothing
    End Sub

#End Region

#Region "Grid Events"

    ''' <summary>
    ''' Runs the column checks only when the edited value is Nothing, DBNull or an empty string. Any
    ''' non-empty value exits early and keeps the editor's own validity.
    ''' </summary>
    Private Sub grdViewIssuedCheques_ValidatingEditor(sender As Object, e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles grdViewIssuedCheques.ValidatingEditor
        If Not IsNothing(e.Value) Then
            If Not IsDBNull(e.Value) Then
                If e.Value.ToString.Length > 0 Then
                    Exit Sub
                End If
            End If

        End If

        ' Only four columns reject an empty value, and their error texts are the same four used in
        ' ValidateRow. An empty value in any other column is accepted.
        Select Case grdViewIssuedCheques.FocusedColumn.Name
            Case A.i.hh(31597)
                e.Valid = False
                e.ErrorText = A.i.hh(147219)
            Case A.i.hh(30520)
                e.Valid = False
                e.ErrorText = A.i.hh(115452)
            Case A.i.hh(30669)
                e.Valid = False
                e.ErrorText = A.i.hh(147268)
            Case A.i.hh(26853)
                e.Valid = False
                e.ErrorText = A.i.hh(147321)
        End Select

    End Sub

    ''' <summary>
    ''' Each check is separate, so a row missing several values gets an error on every such column,
    ''' and any one failure marks the row invalid. Only DBNull is tested here, because empty text is
    ''' already stopped by ValidatingEditor.
    ''' </summary>
    Private Sub grdViewIssuedCheques_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles grdViewIssuedCheques.ValidateRow
        If IsDBNull(grdViewIssuedCheques.GetRowCellValue(e.RowHandle, colAccountID)) Then
            e.Valid = False
            grdViewIssuedCheques.SetColumnError(colAccountID, A.i.hh(147219))
        End If

        If IsDBNull(grdViewIssuedCheques.GetRowCellValue(e.RowHandle, colNumber)) Then
            e.Valid = False
            grdViewIssuedCheques.SetColumnError(colNumber, A.i.hh(115452))
        End If

        If IsDBNull(grdViewIssuedCheques.GetRowCellValue(e.RowHandle, colChequeDate)) Then
            e.Valid = False
            grdViewIssuedCheques.SetColumnError(colChequeDate, A.i.hh(147268))
        End If

        If IsDBNull(grdViewIssuedCheques.GetRowCellValue(e.RowHandle, colAmount)) Then
            e.Valid = False
            grdViewIssuedCheques.SetColumnError(colAmount, A.i.hh(147321))
        End If

    End Sub

#End Region

#Region "Buttons"

    ''' <summary>
    ''' Only shows the demo-version message.
    ''' </summary>
    Private Sub btnDocuments_Click(sender As System.Object, e As System.EventArgs) Handles btnDocuments.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

#End Region

#Region "Form Closing"

    Private Sub optIssuedCheques_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key under the current user or creates it, and Using releases it.
        ' The size is written on every close attempt, even one cancelled below.
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
            If Me.WindowState = FormWindowState.Maximized Then
                ' A maximized window stores a fixed value instead of its dimensions, so the
                ' restored size is not saved.
                key.SetValue(A.i.hh(147161), A.i.hh(15789))
            Else
                key.SetValue(A.i.hh(147161), String.Format(A.i.hh(15808), Me.Width, Me.Height))
            End If
        End Using

        If ChangesDone Then
            ' The default button is Cancel, so pressing Enter keeps the form open.
            Dim dr As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(A.i.hh(15597), A.i.hh(10787), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            Select Case dr
                Case Windows.Forms.DialogResult.Yes
                    grdViewIssuedCheques.ClearColumnsFilter()
                    Dim result As Boolean = False

                    Dim EntitiesToSave As New ArrayList
                    Dim EntitiesToDelete As New ArrayList
                    Dim EntitiesToUpdate As New ArrayList

                    Try
                        ' Only Deleted and Modified rows are collected. Rows in any other RowState
                        ' fall through the Select.
                        For i As Integer = 0 To _issuedChequesDatatable.Rows.Count - 1
                            Select Case _issuedChequesDatatable.Rows(i).RowState
                                Case DataRowState.Deleted
                                    ' A deleted row's current values cannot be read, so its key
                                    ' comes from DataRowVersion.Original. Cheques used in an
                                    ' expense payment are left out of the deletes and set result.
                                    If IssuedCheques.UsedInExpensePayment(CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(187), DataRowVersion.Original), Integer), A.l.Connection.ConnectionString) Then
                                        result = True
                                    Else
                                        Dim entityId As Int32 = CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(187), DataRowVersion.Original), Integer)
                                        Dim entity As New IssuedChequeEntity(entityId)
                                        EntitiesToDelete.Add(entity)
                                    End If
                                Case DataRowState.Modified
                                    Dim entityId As Int32 = CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(187)), Integer)
                                    Dim entity As New IssuedChequeEntity(entityId)
                                    ' AccountId, Amount, ChequeDate and Number are copied from the
                                    ' row as they are. ValidateRow is what keeps them from being
                                    ' DBNull.
                                    entity.AccountId = CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(30539)), Integer?)
                                    entity.Amount = CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(26840)), Double?)
                                    entity.ChequeDate = CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(30648)), String)
                                    entity.Number = CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(30507)), String)

                                    ' Comment, return-back date and vosool date are assigned only
                                    ' when present. A DBNull cell leaves that entity property
                                    ' unassigned.
                                    If Not IsDBNull(_issuedChequesDatatable.Rows(i).Item(A.i.hh(31107))) Then
                                        entity.Comment = CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(31107)), String)
                                    End If

                                    If Not IsDBNull(_issuedChequesDatatable.Rows(i).Item(A.i.hh(31043))) Then
                                        entity.ReturnBackDate = CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(31043)), String)
                                    End If

                                    If Not IsDBNull(_issuedChequesDatatable.Rows(i).Item(A.i.hh(30972))) Then
                                        entity.VosoolDate = CType(_issuedChequesDatatable.Rows(i).Item(A.i.hh(30972)), String)
                                    End If

                                    Dim j As Integer = EntitiesToUpdate.Add(entity)
                            End Select
                        Next

                        ' One notice covers all skipped deletions. The remaining deletes and
                        ' updates are still sent to BatchEdit.
                        If result Then
                            'inform
                            DevExpress.XtraEditors.XtraMessageBox.Show(A.i.hh(147372), A.i.hh(14553), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        End If

                        ' Every collected delete and update goes to BatchEdit in a single call,
                        ' together with the current user's Id.
                        IssuedCheques.BatchEdit(EntitiesToSave, EntitiesToDelete, EntitiesToUpdate, A.k.UserId, A.l.Connection.ConnectionString)

                        DevExpress.XtraEditors.XtraMessageBox.Show(A.i.hh(105926), A.i.hh(51755), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

                        ' This is reached only if BatchEdit returned without throwing. On an
                        ' exception the error is shown, ChangesDone stays set, and closing
                        ' is cancelled so the pending edits stay in the grid.
                        ChangesDone = False
                    Catch ex As Exception
                        ' On a failed save the error is shown and closing is cancelled, so the
                        ' edits remain in the table and can be saved again.
                        DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        e.Cancel = True
                    End Try

                ' Choosing No closes the form and drops the pending changes in the table.
                Case Windows.Forms.DialogResult.No
                    'No need to do anything
                Case Windows.Forms.DialogResult.Cancel
                    ' Choosing Cancel keeps the form open with its edits and ChangesDone
                    ' unchanged.
                    e.Cancel = True
            End Select
        End If
    End Sub

#End Region

#Region "Reports"

    ''' <summary>
    ''' Like btnDocuments, this only shows the demo-version message.
    ''' </summary>
    Private Sub btnPrintCheque_Click(sender As Object, e As EventArgs) Handles btnPrintCheque.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

#End Region

End Class
