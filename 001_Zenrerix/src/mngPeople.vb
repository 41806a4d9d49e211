' Shows every person in an editable DevExpress grid, saves edited rows back through
' Zenrerix.Core.Access.Persons, and deletes or adds people through separate calls and dialogs.
' RefreshDataSource rebuilds tblPeople from the database on load and after every change, adding a
' computed Status column with each person's unit and block. Grid edits raise RowUpdated, which
' sets MustSave; closing the form, adding, deleting and changing initial credit all check that
' flag first so unsaved edits are written or confirmed before tblPeople is replaced. On close, the
' window size is also stored in the current user's registry.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Public Class mngPeople
    ''' <summary>
    ''' Set only by RowUpdated and cleared only by a successful save.
    ''' </summary>
    Dim MustSave As Boolean = False
    ''' <summary>
    ''' Read only in Load, so it must be set before the form is shown for the Credit column to
    ''' become editable.
    ''' </summary>
    Public adminmode As Boolean = False
    ''' <summary>
    ''' Bound to grdPeople; each RefreshDataSource replaces it with a new table, discarding any
    ''' unsaved row changes.
    ''' </summary>
    Dim tblPeople As New DataTable

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        PrintControl(grdPeople, "اشخاص / کاربران", 100, True)
    End Sub
    ''' <summary>
    ''' Saves the changes as the form closes. A failed save is reported and keeps the form open.
    ''' </summary>
    Private Sub SaveOnClosing(ByVal e As FormClosingEventArgs)
        Try
            SaveChangesOfPeople()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(msgerror, vbNewLine, ex.Message), msgErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            e.Cancel = True
        End Try
    End Sub
    ''' <summary>
    ''' A Cancel answer or a failed save keeps the form open; a No answer closes it without saving.
    ''' </summary>
    Private Sub mngPeople_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' With auto save on, changes are written without asking.
        If MustSave And chkAutoSaveChanges.Checked Then
            SaveOnClosing(e)
        ElseIf MustSave Then
            Select Case XtraMessageBox.Show("اطلاعات ذخیره نشده وجود دارند.ذخیره شوند؟", "ذخیره", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                Case DialogResult.Yes
                    SaveOnClosing(e)
                Case DialogResult.No
                Case DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If
        ' The size is saved whether or not the close was cancelled above: "Maximized" when
        ' maximized, otherwise width and height joined by a semicolon, e.g. a 1024 by 768 window
        ' stores "1024;768", under a value name built from the form's Name.
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\1")
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("MaxState_" & Me.Name, "Maximized")
            Else
                key.SetValue("MaxState_" & Me.Name, String.Format("{0};{1}", Me.Width, Me.Height))
            End If
        End Using
    End Sub
    Private Sub mngPeople_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The filter row is shown only when the setting is exactly "1"; any other value hides it.
        If A.l.SettingValue("ShowAutoFilterRowFinds", "SS") = "1" Then
            grdviewPeople.OptionsView.ShowAutoFilterRow = True
        Else
            grdviewPeople.OptionsView.ShowAutoFilterRow = False
        End If
        ' Loaded before the Credit column is unlocked.
        RefreshDataSource()
        If adminmode Then
            colCredit.OptionsColumn.ReadOnly = False
            colCredit.OptionsColumn.AllowEdit = True
        End If
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads AppEntity.Persons from the database, then builds the grid table with a Status text
    ''' per person taken from the person-unit query.
    ''' </summary>
    Private Sub RefreshDataSource()
        AppEntity.Persons = Zenrerix.Core.Access.Persons.GetPersons(cn.ConnectionString)
        ' Works on a copy so the added Status column stays out of the shared list.
        tblPeople = AppEntity.Persons.Copy
        tblPeople.Columns.Add("Status")
        Dim s As String = ""
        Dim personsWithUnits As DataTable
        Dim personUnitRows As DataTable
        Dim unitCode As String = ""
        Dim blockCode As String = ""
        With tblPeople
            ' Fetched once; each person's rows are then picked out below by filtering its
            ' DefaultView on PersonID.
            personsWithUnits = Zenrerix.Core.Access.PersonUnit.GetPersonsWithUnits(True, "ا", cn.ConnectionString, 0, 0, 0, False, Zenrerix.Core.PersonType.All, True, Zenrerix.Core.PersonType.All, True, False, 0, False)
            For I = 0 To .Rows.Count - 1
                'for personunit
                personsWithUnits.DefaultView.RowFilter = "PersonID=" & .Rows(I)("ID")
                personUnitRows = personsWithUnits.DefaultView.ToTable
                ' Status is filled only when a person has exactly one unit row; people with none
                ' or several keep an empty Status.
                If personUnitRows.Rows.Count = 1 Then
                    unitCode = personUnitRows.Rows(0)("څUnitCode")
                    blockCode = personUnitRows.Rows(0)("څBlockCode")
                    s = ""
                    ' Strips a trailing ".0" from the code, e.g. "12.0" becomes "12".
                    If unitCode.EndsWith(".0", StringComparison.Ordinal) Then unitCode = unitCode.Remove(unitCode.Length - 2)
                    If blockCode.EndsWith(".0", StringComparison.Ordinal) Then blockCode = blockCode.Remove(blockCode.Length - 2)
                    ' With unitCode "12.0" and blockCode "3" the result is "واحد:12", a line
                    ' break, then "بلوک:3"; an empty code leaves its part out.
                    If unitCode.Length > 0 Then s = "واحد:" & unitCode
                    If blockCode.Length > 0 Then
                        If s.Length > 0 Then s &= vbNewLine
                        s &= "بلوک:" & blockCode
                    End If
                    .Rows(I)("Status") = s
                End If
            Next
        End With
        grdPeople.DataSource = tblPeople
        ' Accepting after the Status values are written sets every row back to Unchanged, so
        ' SaveChangesOfPeople only sees rows the user edited afterward.
        tblPeople.AcceptChanges()
        grdviewPeople.BestFitColumns()
    End Sub

    ''' <summary>
    ''' Sends each row in the Modified state to Persons.Update as a Person object; rows in other
    ''' states are not sent. Row states are not reset here, so callers must call AcceptChanges or
    ''' reload after success.
    ''' </summary>
    Private Sub SaveChangesOfPeople()
        Try
            For I As Integer = 0 To tblPeople.Rows.Count - 1
                Select Case tblPeople.Rows(I).RowState
                    Case DataRowState.Added
                    Case DataRowState.Deleted
                    Case DataRowState.Detached
                    Case DataRowState.Modified
                        Dim R As New Zenrerix.Core.Access.Person
                        ' Null cells are skipped, so the matching Person property keeps whatever
                        ' value it has when it is created.
                        If IsDBNull(tblPeople.Rows(I)("BankAccount")) = False Then
                            R.BankAccount = tblPeople.Rows(I)("BankAccount")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("Credit")) = False Then
                            R.Credit = tblPeople.Rows(I)("Credit")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("InitialCredit")) = False Then
                            R.InitialCredit = tblPeople.Rows(I)("InitialCredit")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("CodeMelli")) = False Then
                            R.CodeMelli = tblPeople.Rows(I)("CodeMelli")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("Comment")) = False Then
                            R.Comment = tblPeople.Rows(I)("Comment")
                        End If

                        If IsDBNull(tblPeople.Rows(I)("ContractEndDate")) = False Then
                            R.ContractEndDate = tblPeople.Rows(I)("ContractEndDate")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("ContractStartDate")) = False Then
                            R.ContractStartDate = tblPeople.Rows(I)("ContractStartDate")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("Email")) = False Then
                            R.Email = tblPeople.Rows(I)("Email")
                        End If

                        If IsDBNull(tblPeople.Rows(I)("EmergencyAddress")) = False Then
                            R.EmergencyAddress = tblPeople.Rows(I)("EmergencyAddress")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("EmergencyMobile")) = False Then
                            R.EmergencyMobile = tblPeople.Rows(I)("EmergencyMobile")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("EmergencyMobile")) = False Then
                            R.EmergencyMobile = tblPeople.Rows(I)("EmergencyMobile")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("EmergencyPhone")) = False Then
                            R.EmergencyPhone = tblPeople.Rows(I)("EmergencyPhone")
                        End If
                        ' ID and Name are copied without a null check.
                        R.Id = tblPeople.Rows(I)("ID")
                        If IsDBNull(tblPeople.Rows(I)("Job")) = False Then
                            R.Job = tblPeople.Rows(I)("Job")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("MalekLivingAddress")) = False Then
                            R.MalekLivingAddress = tblPeople.Rows(I)("MalekLivingAddress")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("Mobile2")) = False Then
                            R.Mobile2 = tblPeople.Rows(I)("Mobile2")
                        End If
                        R.Name = tblPeople.Rows(I)("Name")
                        If IsDBNull(tblPeople.Rows(I)("Phone")) = False Then
                            R.Phone = tblPeople.Rows(I)("Phone")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("PersonCode")) = False Then
                            R.PersonCode = tblPeople.Rows(I)("PersonCode")
                        End If
                        If IsDBNull(tblPeople.Rows(I)("Mobile1")) = False Then
                            R.Mobile1 = tblPeople.Rows(I)("Mobile1")
                        End If

                        If IsDBNull(tblPeople.Rows(I)("UserName")) = False Then
                            R.UserName = tblPeople.Rows(I)("UserName")
                        End If
                        ' Each row is written on its own; if one update throws, the rows before it
                        ' are already saved and the rest are not attempted.
                        Zenrerix.Core.Access.Persons.Update(R, currentUser, cn.ConnectionString)
                End Select
            Next
        Catch ex As Exception
            ' Only the message is carried on, and callers show it through msgerror.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when nothing is pending or the save succeeds; on failure it shows the error and
    ''' returns False so the caller stops before RefreshDataSource throws the edits away.
    ''' </summary>
    Private Function SavePendingChanges() As Boolean
        If Not MustSave Then Return True
        Try
            SaveChangesOfPeople()
            ' Marks the saved rows Unchanged so a later save does not send them again.
            tblPeople.AcceptChanges()
            MustSave = False
            Return True
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(msgerror, vbNewLine, ex.Message), msgErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return False
        End Try
    End Function

    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        Try
            'update items
            SaveChangesOfPeople()
            ' The popup is shown before the reload. If the save throws, the reload is skipped and
            ' MustSave stays True.
            FlyoutPanel1.ShowPopup()
            RefreshDataSource()
            MustSave = False
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(msgerror, vbNewLine, ex.Message), msgErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnAddNewPerson_Click(sender As Object, e As EventArgs) Handles btnAddNewPerson.Click
        ' Pending edits are saved first because a successful add reloads the table.
        If Not SavePendingChanges() Then Exit Sub
        Dim F As New mngPeopleAdd
        If F.ShowDialog = Windows.Forms.DialogResult.OK Then
            RefreshDataSource()
        End If
    End Sub
    ''' <summary>
    ''' Deletes the focused person after confirmation. The person with ID 1 is refused, and nothing
    ''' happens if the grid is empty or the focused ID cell is blank.
    ''' </summary>
    Private Sub BtnDeletePerson_Click(sender As Object, e As EventArgs) Handles BtnDeletePerson.Click
        Try
            If Not SavePendingChanges() Then Exit Try
            If grdviewPeople.RowCount > 0 Then
                If grdviewPeople.GetFocusedRowCellDisplayText(colID).Length > 0 Then
                    ' The ID is read as display text and parsed, so it has to be numeric text.
                    If CDbl(grdviewPeople.GetFocusedRowCellDisplayText(colID)) = 1 Then
                        XtraMessageBox.Show("شما مجاز به حذف خط پایه نمی باشید", msgInfoTitle, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                        Exit Try
                    End If
                    If XtraMessageBox.Show("آیا مطمئن به حذف قرارداد هستید؟", "حذف", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
                        Dim idPeople As String = grdviewPeople.GetFocusedRowCellDisplayText(colID)
                        Zenrerix.Core.Access.Persons.DeletePerson(CInt(idPeople), currentUser, cn.ConnectionString)
                        RefreshDataSource()
                    End If
                End If
            End If
        Catch ex As Exception
            ' These error messages are shown as they are, as information; any other error is
            ' wrapped in msgerror.
            Select Case ex.Message
                Case "ITEMS_OF_THIS_ORDER_USED_IN_FACTOR",
                     "THIS_ORDER_USED_IN_FACTOR",
                     "YOU_CANT_DELETE_PERSON_BECAUSE_USED_IN_TREE_AND_SALE_AND_PURCHASE_SYSTEM",
                     "YOU_CANT_DELETE_PERSON_BECAUSE_USED_IN_TREE_SYSYTEM"
                    XtraMessageBox.Show(ex.Message, msgInfoTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Case Else
                    XtraMessageBox.Show(String.Format(msgerror, vbNewLine, ex.Message), msgErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Select
        End Try
    End Sub
    ''' <summary>
    ''' Fires after a grid row's edits are committed to tblPeople, so every edit made in the grid
    ''' sets the flag.
    ''' </summary>
    Private Sub grdviewPeople_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles grdviewPeople.RowUpdated
        MustSave = True
    End Sub

    Private Sub btnMerge_Click(sender As Object, e As EventArgs) Handles btnMerge.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnDocuments_Click(sender As Object, e As EventArgs) Handles btnDocuments.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub btnChangeInitialCredit_Click(sender As Object, e As EventArgs) Handles btnChangeInitialCredit.Click
        Try
            If Not SavePendingChanges() Then Exit Try
            If grdviewPeople.SelectedRowsCount > 0 Then
                Dim fChangeInitialCr As New mngPeopleChangeInitialCredit
                ' The focused row is used, while the check above only requires that some row is
                ' selected.
                fChangeInitialCr.PersonId = grdviewPeople.GetFocusedRowCellValue(colID)
                If fChangeInitialCr.ShowDialog = Windows.Forms.DialogResult.Yes Then
                    ' The focused row handle is kept so focus returns to the same grid position
                    ' after the reload.
                    Dim focusedRowHandle As Integer = grdviewPeople.FocusedRowHandle
                    RefreshDataSource()
                    grdviewPeople.FocusedRowHandle = focusedRowHandle
                End If
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(msgerror, vbNewLine, ex.Message), msgErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
End Class
