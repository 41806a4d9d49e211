' Lets the user list, edit, add, delete and merge dues kinds in a DevExpress grid bound to the
' DataTable held in m_Datatable. LoadData fills the table and the two group combo editors from the
' database. Committed grid edits mark rows Added or Modified and set m_IsModifiedFlag through
' RowUpdated. SaveChanges writes those rows back, and delete, merge and closing call it first when
' the flag is set, because each then reloads the table or ends the form. Three kind IDs read
' through Settings.MsgText are handled separately: their type and title are kept on update, and
' they cannot be deleted.
Imports Zenrerix.Core
Imports Zenrerix.DALAccess
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports DevExpress.XtraGrid


Public Class mngDuesKinds
    ''' <summary>
    ''' Set by any committed grid row edit and cleared only when SaveChanges finishes without error;
    ''' it decides whether delete, merge and closing save first.
    ''' </summary>
    Private m_IsModifiedFlag As Boolean = False
    Private m_IsLoadedFlag As Boolean = True
    ''' <summary>
    ''' Bound to grdDuesKinds. LoadData replaces this instance, so the row states SaveChanges sees
    ''' belong only to the latest load.
    ''' </summary>
    Private m_Datatable As New DataTable

#Region " Methods "
    ''' <summary>
    ''' Loads the table and rebuilds the combo lists. Any failure is rethrown as a new Exception
    ''' carrying only the message, which callers show in a message box.
    ''' </summary>
    Private Sub LoadData()
        Try
            'Load data from database
            m_Datatable = Access.DuesKinds.GetDuesKindsAsDataTable(BaseDuesType.DuesKinds, True, False, Settings.Database.ConnectionString, "", "")

            'Set datagrid data source
            grdDuesKinds.DataSource = m_Datatable

            'Show complete text in columns
            GridViewDuesKinds.BestFitColumns()

            'Reject all data table changes
            m_Datatable.RejectChanges()

            ' The kinds are read a second time, as objects, to build the drop-down lists of the
            ' TopGroup and Group editors.
            Dim duesKindsColl As List(Of Access.DuesKind) = Access.DuesKinds.GetDuesKinds(BaseDuesType.DuesKinds, True, False, Settings.Database.ConnectionString, "", "")
            'fill combos
            RepositoryItemComboBox1.Items.Clear()
            RepositoryItemComboBox2.Items.Clear()
            ' Each list keeps distinct non-empty values in first-seen order. For example,
            ' TopGroups "A", "", "A", "B" give the items A and B.
            For i As Integer = 0 To duesKindsColl.Count - 1
                If duesKindsColl(i).TopGroup.Length > 0 And RepositoryItemComboBox1.Items.IndexOf(duesKindsColl(i).TopGroup) = -1 Then
                    RepositoryItemComboBox1.Items.Add(duesKindsColl(i).TopGroup)
                End If
                If duesKindsColl(i).Group.Length > 0 And RepositoryItemComboBox2.Items.IndexOf(duesKindsColl(i).Group) = -1 Then
                    RepositoryItemComboBox2.Items.Add(duesKindsColl(i).Group)
                End If
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Only Added and Modified rows are written; deleting goes straight to the database in
    ''' btnDelete_Click. Each added row is accepted once written, so a second call after a
    ''' failure does not insert it again; callers reload with LoadData.
    ''' </summary>
    Private Sub SaveChanges()
        Try
            Dim i As Integer

            ' Rows are walked by index. AcceptChanges on an Added row inside the loop changes only
            ' its state, not the row count, so the index stays valid.
            For i = 0 To m_Datatable.Rows.Count - 1
                Select Case m_Datatable.Rows(i).RowState
                    Case DataRowState.Added
                        Dim oNewDuesKind As New Access.DuesKind
                        ' DuesTypeID and Title are cast without a null check, because ValidateRow
                        ' and ValidatingEditor stop a row with either one empty from being
                        ' committed. Group and TopGroup keep the object's default when they are
                        ' DBNull.
                        oNewDuesKind.DuesTypeId = CInt(m_Datatable.Rows(i)("DuesTypeID"))
                        If Not IsDBNull(m_Datatable.Rows(i)("Group")) Then
                            oNewDuesKind.Group = CStr(m_Datatable.Rows(i)("Group"))
                        End If
                        oNewDuesKind.Title = CStr(m_Datatable.Rows(i)("Title"))
                        If Not IsDBNull(m_Datatable.Rows(i)("TopGroup")) Then
                            oNewDuesKind.TopGroup = CStr(m_Datatable.Rows(i)("TopGroup"))
                        End If
                        ' IsSystematic is written as False for inserted kinds, as for updated ones
                        ' below, whatever the grid holds.
                        oNewDuesKind.IsSystematic = False
                        oNewDuesKind.HavePenalty = CBool(m_Datatable.Rows(i)("HavePenalty"))
                        Access.DuesKinds.Insert(oNewDuesKind, Session.CurrentUserID, Settings.Database.ConnectionString)
                        m_Datatable.Rows(i).AcceptChanges()

                    Case DataRowState.Modified
                        Dim oDuesKind As New Access.DuesKind
                        oDuesKind.Id = CInt(m_Datatable.Rows(i)("KindID"))
                        ' For the three protected IDs, edits to type and title are ignored and the
                        ' values from the last load (the Original version) are sent instead.
                        ' Group, TopGroup and HavePenalty still take the edited values.
                        If m_Datatable.Rows(i)("KindID") <> Settings.MsgText("141371", 0) And m_Datatable.Rows(i)("KindID") <> Settings.MsgText("170057", 0) And m_Datatable.Rows(i)("KindID") <> Settings.MsgText("141368", 0) Then
                            oDuesKind.DuesTypeId = CInt(m_Datatable.Rows(i)("DuesTypeID"))
                            oDuesKind.Title = CStr(m_Datatable.Rows(i)("Title"))
                        Else
                            oDuesKind.DuesTypeId = CInt(m_Datatable.Rows(i)("DuesTypeID", DataRowVersion.Original))
                            oDuesKind.Title = CStr(m_Datatable.Rows(i)("Title", DataRowVersion.Original))
                        End If
                        If Not IsDBNull(m_Datatable.Rows(i)("Group")) Then
                            oDuesKind.Group = CStr(m_Datatable.Rows(i)("Group"))
                        End If
                        If Not IsDBNull(m_Datatable.Rows(i)("TopGroup")) Then
                            oDuesKind.TopGroup = CStr(m_Datatable.Rows(i)("TopGroup"))
                        End If
                        oDuesKind.IsSystematic = False
                        oDuesKind.HavePenalty = CBool(m_Datatable.Rows(i)("HavePenalty"))
                        ' Modified rows are not accepted here, so a repeated call after a failure
                        ' sends their update again.
                        Access.DuesKinds.Update(oDuesKind, Session.CurrentUserID, Settings.Database.ConnectionString)
                End Select
            Next

            ' Reached only when every row was written. An exception leaves the flag set, so
            ' closing still prompts to save.
            m_IsModifiedFlag = False
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

#End Region

#Region " Event Handlers "
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        A.l.ShowPrintPreview(grdDuesKinds, Settings.MsgText("170219"), 100, False)
    End Sub

    Private Sub btnSaveChanges_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        Try
            SaveChanges()

            ' On success the table is reloaded, so rows come back as stored in the database. On
            ' failure no reload happens and the grid keeps the unsaved edits.
            LabelControl1.Text = "عملیات شما با موفقیت انجام شد."
            FlyoutPanel1.ShowPopup()
            LoadData()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Settings.MsgText("000034"), Settings.MsgText("000309"), ex.Message), Settings.MsgText("000307"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If XtraMessageBox.Show(Settings.MsgText("170231"), Settings.MsgText("170006"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            ' Acts on the focused row only, not on the multi-row selection used by merge.
            Dim selectedKinds As Integer = CInt(GridViewDuesKinds.GetFocusedRowCellValue(colID))
            Try
                'Check for deleting invalid dues kind
                If Access.DuesKinds.IsUsedInDues(selectedKinds, Settings.Database.ConnectionString) Then
                    ' A kind still referenced by dues is refused before the protected-ID check,
                    ' and nothing is saved or deleted.
                    Dim dialogRes As DialogResult = XtraMessageBox.Show(Settings.MsgText("170295"), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                'Check if try to delete system titles
                If selectedKinds = Settings.MsgText("141371", 0) _
                Or selectedKinds = Settings.MsgText("170057", 0) _
                Or selectedKinds = Settings.MsgText("141368", 0) Then
                    ' The three IDs compared here are the same ones whose type and title
                    ' SaveChanges keeps unchanged.
                    Dim dialogRes As DialogResult = XtraMessageBox.Show(Settings.MsgText("170375"), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If

                'Delete it
                If m_IsModifiedFlag Then SaveChanges()
                ' Pending edits are saved first because LoadData below replaces the table and
                ' would drop them. If saving throws, the delete is skipped and the error is shown.
                Access.DuesKinds.Delete(selectedKinds, Session.CurrentUserID, Settings.Database.ConnectionString)
                'load data
                LoadData()
            Catch ex As Exception
                Dim dialogRes As DialogResult = XtraMessageBox.Show(String.Format(Settings.MsgText("000034"), Settings.MsgText("000309"), ex.Message), Settings.MsgText("000307"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub


    Private Sub DuesKinds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The auto-filter row is shown only when the two MsgText lookups return the same text.
            If Settings.MsgText("015For903", Settings.MsgText("015For904")) = Settings.MsgText("015For905") Then
                GridViewDuesKinds.OptionsView.ShowAutoFilterRow = True
            Else
                GridViewDuesKinds.OptionsView.ShowAutoFilterRow = False
            End If
            LoadData()
            m_IsLoadedFlag = False
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(Settings.MsgText("000034"), Settings.MsgText("000309"), ex.Message), Settings.MsgText("000307"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub DuesKinds_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Yes saves and lets the form close only if saving succeeds; No closes and discards the
        ' edits; Cancel keeps the form open.
        If m_IsModifiedFlag = True Then
            Dim dialogRes As DialogResult = XtraMessageBox.Show(Settings.MsgText("170129"), "ذخیره تغییرات", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
            Select Case dialogRes
                Case Windows.Forms.DialogResult.Yes
                    Try
                        SaveChanges()
                    Catch ex As Exception
                        XtraMessageBox.Show(String.Format(Settings.MsgText("000034"), Settings.MsgText("000309"), ex.Message), Settings.MsgText("000307"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        e.Cancel = True
                    End Try
                Case Windows.Forms.DialogResult.No
                    'Do nothing
                Case Windows.Forms.DialogResult.Cancel
                    e.Cancel = True
            End Select
        End If

        ' The window state is written under the mngDuesKinds value in the current user's registry
        ' on every closing attempt, including ones cancelled above. It is a fixed MsgText value
        ' when maximized, and otherwise width and height formatted into a MsgText pattern.
        If WindowState = FormWindowState.Maximized Then
            Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(Settings.MsgText("170087"))
                regKey.SetValue("mngDuesKinds", Settings.MsgText("170256"))
            End Using
        Else
            Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(Settings.MsgText("170087"))
                regKey.SetValue("mngDuesKinds", String.Format(Settings.MsgText("170276"), Width, Height))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Both flags start at 0, so for a new row CBool on HavePenalty in SaveChanges gives False
    ''' rather than meeting DBNull.
    ''' </summary>
    Private Sub GridViewDuesKinds_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewDuesKinds.InitNewRow
        'Set some default value
        GridViewDuesKinds.SetRowCellValue(e.RowHandle, colIsSystematic, 0)
        GridViewDuesKinds.SetRowCellValue(e.RowHandle, colHavePenalty, 0)
    End Sub
    Private Sub GridViewDuesKinds_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridViewDuesKinds.RowUpdated
        ' Fires after a row is committed to the table, so the flag means that some row state has
        ' changed since the last save.
        m_IsModifiedFlag = True
    End Sub


    ''' <summary>
    ''' This row-level check runs at commit. DBNull in type or title blocks the commit and marks the
    ''' column with an error, which also covers new rows whose cells were never edited.
    ''' </summary>
    Private Sub GridViewDuesKinds_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles GridViewDuesKinds.ValidateRow
        If IsDBNull(GridViewDuesKinds.GetRowCellValue(e.RowHandle, colDuesType)) Then
            e.Valid = False
            GridViewDuesKinds.SetColumnError(colDuesType, Settings.MsgText("170330"))
        End If
        If IsDBNull(GridViewDuesKinds.GetRowCellValue(e.RowHandle, colTitle)) Then
            e.Valid = False
            GridViewDuesKinds.SetColumnError(colTitle, Settings.MsgText("170331"))
        End If
    End Sub

    ''' <summary>
    ''' This cell-level check runs while editing. A non-empty value passes for any column. An empty
    ''' string, Nothing or DBNull is refused only in colDuesType and colTitle, matched by column
    ''' Name. A single space has length 1 and passes.
    ''' </summary>
    Private Sub GridViewDuesKinds_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridViewDuesKinds.ValidatingEditor
        If Not IsDBNull(e.Value) AndAlso e.Value IsNot Nothing Then
            If e.Value.ToString.Length > 0 Then Exit Sub
        End If
        Select Case GridViewDuesKinds.FocusedColumn.Name
            Case "colDuesType"
                e.Valid = False
                e.ErrorText = Settings.MsgText("170330")
            Case "colTitle"
                e.Valid = False
                e.ErrorText = Settings.MsgText("170331")
        End Select
    End Sub

    Private Sub btnMergeKinds_Click(sender As Object, e As EventArgs) Handles btnMergeKinds.Click
        Try
            ' Merging needs at least two selected rows.
            If GridViewDuesKinds.SelectedRowsCount < 2 Then
                Dim dialogRes As DialogResult = XtraMessageBox.Show(Settings.MsgText("mngDuesKinds_Click010"), "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            If XtraMessageBox.Show(Settings.MsgText("mngDuesKinds_Click020"), Settings.MsgText("170006"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Exit Sub

            ' The array's upper bound is the count minus one, so three selected rows give indices
            ' 0 to 2. Each slot holds the KindID of the matching selected row handle.
            Dim selectedKinds(GridViewDuesKinds.SelectedRowsCount - 1) As Integer
            Dim rowIndices() As Integer = GridViewDuesKinds.GetSelectedRows
            For i As Integer = 0 To GridViewDuesKinds.SelectedRowsCount - 1
                selectedKinds(i) = GridViewDuesKinds.GetRowCellValue(rowIndices(i), "KindID")
            Next
            ' Pending grid edits are saved first, as the LoadData below replaces the table.
            If m_IsModifiedFlag Then SaveChanges()
            ' The IDs are passed in the order returned by GetSelectedRows.
            Access.DuesKinds.Merge(selectedKinds, Session.CurrentUserID, Settings.Database.ConnectionString)

            LabelControl1.Text = Settings.MsgText("mngDuesKinds_Click030")
            FlyoutPanel1.ShowPopup()
            ' The reload shows the merged result after the flyout reports success.
            LoadData()

        Catch ex As Exception
            Dim dialogRes As DialogResult = XtraMessageBox.Show(String.Format(Settings.MsgText("000034"), Settings.MsgText("000309"), ex.Message), Settings.MsgText("000307"), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#End Region

End Class
