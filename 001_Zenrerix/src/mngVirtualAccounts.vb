' Lists virtual accounts in a DevExpress grid and lets the user add, edit and delete them, and
' link dues and cost types and kinds to them. LoadData fills the grid from VirtualAccounts through
' the dtbVirtualAccounts field, and the add, edit and delete paths call it again afterwards. When
' the focused row changes, the focus handler queries that account's dues and cost relations and
' rebuilds the two list boxes. The relation buttons call that handler directly after their dialogs
' close, so the lists show any changes. Every handler catches all exceptions and reports them in
' the same error box, and double-clicks reuse the button handlers through PerformClick.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports Zenrerix.Core.Access

Public Class mngVirtualAccounts

    ''' <summary>
    ''' Holds the table last bound to the grid; a successful LoadData replaces it, and a failed
    ''' fetch leaves the previous table and grid contents in place.
    ''' </summary>
    Dim dtbVirtualAccounts As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reloads every account from the database and rebinds the grid; it runs when the form loads
    ''' and after each add, edit or delete.
    ''' </summary>
    Public Sub LoadData()

        Try

            dtbVirtualAccounts = VirtualAccounts.GetVirtualAccountsAsDataTable(Connection.ConnectionString)
            grdVirtualAccounts.DataSource = dtbVirtualAccounts
            ' BestFitColumns sizes the columns to the rows just bound, so it has to come after the
            ' DataSource assignment.
            grdviewVirtualAccounts.BestFitColumns()

        Catch exp As Exception
            ' Fills the lcnMsgBoxDescriptionError format with lcnMsgBoxDescriptionGeneral and the
            ' exception text; every handler below reports errors the same way.
            XtraMessageBox.Show(String.Format(lcnMsgBoxDescriptionError, _
                                                lcnMsgBoxDescriptionGeneral, exp.Message), _
                                                lcnMsgBoxTitleError, _
                                                System.Windows.Forms.MessageBoxButtons.OK, _
                                                System.Windows.Forms.MessageBoxIcon.Error, _
                                                System.Windows.Forms.MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Dim lfrm As mngVirtualAccountEdit
        Dim lintFocusedRowHandle As Integer

        Try

            ' DevExpress gives data rows non-negative handles, while no focus or a group row
            ' yields a negative one, so in those cases the click does nothing.
            If grdviewVirtualAccounts.FocusedRowHandle > -1 Then
                lfrm = New mngVirtualAccountEdit()
                ' The focused row's Id cell tells the edit form which account to load.
                lfrm.VirtualAccountID = grdviewVirtualAccounts.GetFocusedRowCellValue("Id")
                ' Only a Yes result triggers a reload; any other result leaves the grid as it was.
                If lfrm.ShowDialog = System.Windows.Forms.DialogResult.Yes Then
                    ' Rebinding moves the focus, so the handle is saved first and restored
                    ' afterwards. This restores the row position, not the record: handle 3
                    ' refocuses the fourth row of the reloaded data.
                    lintFocusedRowHandle = grdviewVirtualAccounts.FocusedRowHandle
                    LoadData()
                    grdviewVirtualAccounts.FocusedRowHandle = lintFocusedRowHandle
                End If
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here explicitly.
                lfrm.Dispose()
            End If

        Catch exp As Exception
            XtraMessageBox.Show(String.Format(lcnMsgBoxDescriptionError, lcnMsgBoxDescriptionGeneral, exp.Message), _
                                lcnMsgBoxTitleError, _
                                System.Windows.Forms.MessageBoxButtons.OK, _
                                System.Windows.Forms.MessageBoxIcon.Error, _
                                System.Windows.Forms.MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim lfrm As mngVirtualAccountEdit

        Try

            ' Unlike the edit path, no VirtualAccountID is set on this form before it is shown.
            lfrm = New mngVirtualAccountEdit()

            If lfrm.ShowDialog = System.Windows.Forms.DialogResult.Yes Then
                LoadData()
            End If
            lfrm.Dispose()

        Catch exp As Exception
            XtraMessageBox.Show(String.Format(lcnMsgBoxDescriptionError, lcnMsgBoxDescriptionGeneral, exp.Message), _
                                lcnMsgBoxTitleError, _
                                System.Windows.Forms.MessageBoxButtons.OK, _
                                System.Windows.Forms.MessageBoxIcon.Error, _
                                System.Windows.Forms.MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Dim lintId As Integer

        Try

            If grdviewVirtualAccounts.FocusedRowHandle > -1 Then

                ' With YesNoCancel and Button3 as the default, Enter picks Cancel; only an
                ' explicit Yes goes on to delete.
                If XtraMessageBox.Show("آیا از انجام این عملیات مطمئن هستید؟", _
                                       "هشدار", _
                                       System.Windows.Forms.MessageBoxButtons.YesNoCancel, _
                                       System.Windows.Forms.MessageBoxIcon.Question, _
                                       System.Windows.Forms.MessageBoxDefaultButton.Button3) = System.Windows.Forms.DialogResult.Yes Then
                    lintId = grdviewVirtualAccounts.GetFocusedRowCellValue(colId)
                    ' Deletes the focused account by its colId value and passes A.k.UserId along
                    ' with it.
                    VirtualAccounts.DeleteVirtualAccount(lintId, A.k.UserId, Connection.ConnectionString)
                    ' Clears both relation lists so entries of the deleted account do not stay on
                    ' screen after the grid reloads.
                    ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.Items.Clear()
                    ListBoxControlVirtualAccountRelatedCostKindsAndTypes.Items.Clear()
                    LoadData()
                End If

            End If

        Catch exp As Exception
            XtraMessageBox.Show(String.Format(lcnMsgBoxDescriptionError, _
                                                lcnMsgBoxDescriptionGeneral, exp.Message), _
                                                lcnMsgBoxTitleError, _
                                                System.Windows.Forms.MessageBoxButtons.OK, _
                                                System.Windows.Forms.MessageBoxIcon.Error, _
                                                System.Windows.Forms.MessageBoxDefaultButton.Button1)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the dues relations dialog for the focused account. Its result is ignored, and the
    ''' lists are rebuilt either way.
    ''' </summary>
    Private Sub btnRelateDuesTypesAndKinds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelateDuesTypesAndKinds.Click
        Dim lintVirtualAccountId As Integer
        Dim lfrm As mngVirtualAccountDuesKinds

        Try

            If grdviewVirtualAccounts.FocusedRowHandle > -1 Then

                lintVirtualAccountId = grdviewVirtualAccounts.GetFocusedRowCellValue(colId)

                lfrm = New mngVirtualAccountDuesKinds
                lfrm.VirtualAccountId = lintVirtualAccountId
                lfrm.ShowDialog()
                lfrm.Dispose()

                ' Calls the focus handler directly; it does not read its arguments, so Nothing is
                ' enough. This rebuilds both lists for the account that still has focus, without
                ' reloading the grid.
                grdviewVirtualAccounts_FocusedRowObjectChanged(Nothing, Nothing)

            End If

        Catch exp As Exception
            XtraMessageBox.Show(String.Format(lcnMsgBoxDescriptionError, _
                                                lcnMsgBoxDescriptionGeneral, exp.Message), _
                                                lcnMsgBoxTitleError, _
                                                System.Windows.Forms.MessageBoxButtons.OK, _
                                                System.Windows.Forms.MessageBoxIcon.Error, _
                                                System.Windows.Forms.MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    ''' <summary>
    ''' Same flow as the dues button, but it opens the cost relations dialog.
    ''' </summary>
    Private Sub btnRelateCostTypesAndKinds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelateCostTypesAndKinds.Click
        Dim lintVirtualAccountId As Integer
        Dim lfrm As mngVirtualAccountCostKinds

        Try

            If grdviewVirtualAccounts.FocusedRowHandle > -1 Then

                lintVirtualAccountId = grdviewVirtualAccounts.GetFocusedRowCellValue(colId)

                lfrm = New mngVirtualAccountCostKinds
                lfrm.VirtualAccountId = lintVirtualAccountId
                lfrm.ShowDialog()
                lfrm.Dispose()

                ' Rebuilds the relation lists for the focused account, as the dues button does.
                grdviewVirtualAccounts_FocusedRowObjectChanged(Nothing, Nothing)

            End If

        Catch exp As Exception
            XtraMessageBox.Show(String.Format(lcnMsgBoxDescriptionError, _
                                                lcnMsgBoxDescriptionGeneral, exp.Message), _
                                                lcnMsgBoxTitleError, _
                                                System.Windows.Forms.MessageBoxButtons.OK, _
                                                System.Windows.Forms.MessageBoxIcon.Error, _
                                                System.Windows.Forms.MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds both relation lists from the database for the focused account. They are cleared
    ''' first, so when no data row has focus they simply stay empty.
    ''' </summary>
    Private Sub grdviewVirtualAccounts_FocusedRowObjectChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles grdviewVirtualAccounts.FocusedRowObjectChanged

        Dim lintVirtualAccountID As Integer
        Dim lstrConcatenate As String
        Dim lcolVirtualAccountDuesTypesAndKinds As List(Of Zenrerix.Core.Access.VirtualAccountForDuesTypeAndKind)
        Dim lcolVirtualAccountCostTypesAndKinds As List(Of Zenrerix.Core.Access.VirtualAccountForCostTypeAndKind)

        Try

            ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.Items.Clear()
            ListBoxControlVirtualAccountRelatedCostKindsAndTypes.Items.Clear()

            If grdviewVirtualAccounts.FocusedRowHandle > -1 Then
                lintVirtualAccountID = grdviewVirtualAccounts.GetFocusedRowCellValue(colId)
                lstrConcatenate = ""

                lcolVirtualAccountDuesTypesAndKinds = VirtualAccounts.GetDuesTypeAndKind(lintVirtualAccountID, Connection.ConnectionString, False)

                For Each lobjVirtualAccountDueTypeAndKind As VirtualAccountForDuesTypeAndKind In lcolVirtualAccountDuesTypesAndKinds

                    ' The label is chosen fresh on every pass: the active literal for active rows,
                    ' lcnStr_Inactive for the rest.
                    If lobjVirtualAccountDueTypeAndKind.Active = True Then
                        lstrConcatenate = "فعال"
                    Else
                        lstrConcatenate = lcnStr_Inactive
                    End If

                    ' A positive type id takes precedence and shows only the type title. Otherwise
                    ' a positive kind id shows the type and kind titles; rows where neither id is
                    ' positive are skipped. For example, type id 0, kind id 7, titles "Rent" and
                    ' "Monthly" and inactive give "(Rent - Monthly - " plus the inactive label and
                    ' ")".
                    If lobjVirtualAccountDueTypeAndKind.DuesTypeID > 0 Then
                        ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.Items.Add("(" + lobjVirtualAccountDueTypeAndKind.DuesTypeTitle + " - " + lstrConcatenate + ")")
                    ElseIf lobjVirtualAccountDueTypeAndKind.DuesKindID > 0 Then
                        ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.Items.Add("(" + lobjVirtualAccountDueTypeAndKind.DuesTypeTitle + " - " + lobjVirtualAccountDueTypeAndKind.DuesKindTitle + " - " + lstrConcatenate + ")")
                    End If

                Next

                ' The cost relations of the same account are fetched and listed by the same rules
                ' as the dues.
                lcolVirtualAccountCostTypesAndKinds = VirtualAccounts.GetCostTypeAndKind(lintVirtualAccountID, Connection.ConnectionString, False)

                For Each lobjVirtualAccountCostTypeAndKind As VirtualAccountForCostTypeAndKind In lcolVirtualAccountCostTypesAndKinds

                    If lobjVirtualAccountCostTypeAndKind.Active = True Then
                        lstrConcatenate = "فعال"
                    Else
                        lstrConcatenate = lcnStr_Inactive
                    End If

                    ' Same precedence as the dues loop: a positive type id shows the type alone,
                    ' otherwise a positive kind id shows type and kind, otherwise the row is
                    ' skipped.
                    If lobjVirtualAccountCostTypeAndKind.CostTypeID > 0 Then
                        ListBoxControlVirtualAccountRelatedCostKindsAndTypes.Items.Add("(" + lobjVirtualAccountCostTypeAndKind.CostTypeTitle + " - " + lstrConcatenate + ")")
                    ElseIf lobjVirtualAccountCostTypeAndKind.CostKindID > 0 Then
                        ListBoxControlVirtualAccountRelatedCostKindsAndTypes.Items.Add("(" + lobjVirtualAccountCostTypeAndKind.CostTypeTitle + " - " + lobjVirtualAccountCostTypeAndKind.CostKindTitle + " - " + lstrConcatenate + ")")
                    End If

                Next

            End If

        Catch exp As Exception
            XtraMessageBox.Show(String.Format(lcnMsgBoxDescriptionError, _
                                                lcnMsgBoxDescriptionGeneral, exp.Message), _
                                                lcnMsgBoxTitleError, _
                                                System.Windows.Forms.MessageBoxButtons.OK, _
                                                System.Windows.Forms.MessageBoxIcon.Error, _
                                                System.Windows.Forms.MessageBoxDefaultButton.Button1)

        End Try

    End Sub

    ''' <summary>
    ''' The grid is first filled when the form loads; later reloads come from the add, edit and
    ''' delete handlers.
    ''' </summary>
    Private Sub mngVirtualAccounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadData()
    End Sub

    ''' <summary>
    ''' A double-click on a row goes through the edit button, so the same focus check and reload
    ''' apply.
    ''' </summary>
    Private Sub grdviewVirtualAccounts_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdviewVirtualAccounts.DoubleClick
        btnEdit.PerformClick()
    End Sub

    ''' <summary>
    ''' A double-click on the dues list opens the dues relations dialog for the focused grid row.
    ''' </summary>
    Private Sub ListBoxControlVirtualAccountRelatedDuesKindsAndTypes_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxControlVirtualAccountRelatedDuesKindsAndTypes.DoubleClick
        btnRelateDuesTypesAndKinds.PerformClick()
    End Sub

    ''' <summary>
    ''' A double-click on the cost list opens the cost relations dialog for the focused grid row.
    ''' </summary>
    Private Sub ListBoxControlVirtualAccountRelatedCostKindsAndTypes_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxControlVirtualAccountRelatedCostKindsAndTypes.DoubleClick
        btnRelateCostTypesAndKinds.PerformClick()
    End Sub
End Class
