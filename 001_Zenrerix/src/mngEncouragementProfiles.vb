' Lists encouragement profiles in a DevExpress grid and lets the user add, edit, delete and relate
' them. LoadData fills the grid from EncouragementProfiles, and every change made through a dialog
' or a delete ends by calling it again. Each change of the focused row fills a memo with the
' profile's text and a list box with the dues kinds and types linked to it. Delete reads that list
' box to decide whether removal is allowed, so the list must match the focused row. Any exception
' in a handler is shown in a message box rather than raised further.
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors
Public Class mngEncouragementProfiles
    ''' <summary>
    ''' Holds the table last loaded by LoadData, which is also the grid's data source.
    ''' </summary>
    Dim dt As System.Data.DataTable
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub mngEncouragementProfiles_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadData()
    End Sub
    ''' <summary>
    ''' Reloads every profile from the database into the grid and sizes the columns to their
    ''' content. On failure the grid keeps its previous data and the exception message is shown.
    ''' </summary>
    Sub LoadData()
        Try
            dt = EncouragementProfiles.GetEncouragementProfilesAsDataTable(AccessConnection.ConnectionString)
            grdEncouragementProfile.DataSource = dt
            grdviewEncouragementProfile.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("اشکال در برنامه:{0}{1}", vbCrLf, ex.Message), _
                                                             "خطا در برنامه", _
                                                             MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Error, _
                                                             MessageBoxDefaultButton.Button1)
        End Try

    End Sub
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' A negative handle means no data row is focused, for example in an empty grid, so the
            ' button does nothing.
            If (grdviewEncouragementProfile.FocusedRowHandle > -1) Then
                Dim frm As New mngEncouragementProfileEdit
                frm.EncouragementProfileID = grdviewEncouragementProfile.GetFocusedRowCellValue("Id")
                ' The grid is reloaded only when the dialog returns Yes, so closing the dialog any
                ' other way leaves the grid unchanged.
                If (frm.ShowDialog() = System.Windows.Forms.DialogResult.Yes) Then
                    ' The handle is saved before reloading so focus can go back to the same row
                    ' position afterwards. If the reloaded rows come in a different order, that
                    ' position may hold another profile.
                    Dim lastRowIndex As Integer = grdviewEncouragementProfile.FocusedRowHandle
                    LoadData()
                    grdviewEncouragementProfile.FocusedRowHandle = lastRowIndex
                End If
                frm.Dispose()
            End If

        Catch ex As Exception
            Dim result As DialogResult = XtraMessageBox.Show(String.Format("اشکال در برنامه:{0}{1}", vbCrLf, ex.Message), _
                                                             "خطا در برنامه", _
                                                             MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Error, _
                                                             MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            ' No profile ID is set on the dialog here, unlike in btnEdit_Click.
            Dim frm As New mngEncouragementProfileEdit
            If (frm.ShowDialog() = System.Windows.Forms.DialogResult.Yes) Then
                LoadData()
            End If
            frm.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("اشکال در برنامه:{0}{1}", vbCrLf, ex.Message), _
                                                             "خطا در برنامه", _
                                                             MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Error, _
                                                             MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If (grdviewEncouragementProfile.FocusedRowHandle > -1) Then
                ' The list box is filled by the focused-row handler, so a profile with at least
                ' one linked dues kind or type cannot be deleted.
                If ListBoxControlEncouragementProfileRelatedDuesKindsAndTypes.ItemCount > 0 Then
                    XtraMessageBox.Show("امکان حذف این مشوق وجود ندارد.این مشوق به برخی از انواع سررسیدها اختصاص داده شده است", "توجه")
                    Exit Sub
                End If
                Dim result As DialogResult = XtraMessageBox.Show("آیا از حذف این مشوق مطمئن هستید؟", _
                                       "حذف کادر خدمت", _
                                       MessageBoxButtons.YesNoCancel, _
                                       MessageBoxIcon.Question, _
                                       MessageBoxDefaultButton.Button3)

                If result = System.Windows.Forms.DialogResult.Yes Then
                    Dim id As Integer = grdviewEncouragementProfile.GetFocusedRowCellValue(colId)
                    ' A.k.UserId is passed with the ID, and the grid is reloaded only after the
                    ' delete call returns without an exception.
                    EncouragementProfiles.DeleteEncouragementProfile(id, A.k.UserId, AccessConnection.ConnectionString)
                    LoadData()
                End If
            End If

        Catch ex As Exception
            Dim result As DialogResult = XtraMessageBox.Show(String.Format("اشکال در برنامه:{0}{1}", vbCrLf, ex.Message), _
                                                             "خطا در برنامه", _
                                                             MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Error, _
                                                             MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnRelate_Click(sender As Object, e As EventArgs) Handles btnRelate.Click
        Try
            If (grdviewEncouragementProfile.FocusedRowHandle > -1) Then
                Dim encouragementProfileId As Integer = grdviewEncouragementProfile.GetFocusedRowCellValue(colId)
                Dim frm As New mngEncouragementProfileDuesKinds
                frm.EncouragementProfileId = encouragementProfileId
                ' The result is not checked. The details are refreshed however the dialog was
                ' closed.
                Dim result As DialogResult = frm.ShowDialog()
                frm.Dispose()
                ' The focus handler is called directly to rebuild the memo and list box. It
                ' ignores its sender and event arguments, so Nothing is safe to pass for both.
                grdviewEncouragementProfile_FocusedRowObjectChanged(Nothing, Nothing)
            End If

        Catch ex As Exception
            Dim result As DialogResult = XtraMessageBox.Show(String.Format("اشکال در برنامه:{0}{1}", vbCrLf, ex.Message), _
                                                                        "خطا در برنامه", _
                                                                        MessageBoxButtons.OK, _
                                                                        MessageBoxIcon.Error, _
                                                                        MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub grdviewEncouragementProfile_FocusedRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowObjectChangedEventArgs) Handles grdviewEncouragementProfile.FocusedRowObjectChanged
        Try
            ' Both panels are cleared first, so they stay empty when the new focus is not on a
            ' data row.
            MemoEditEncouragementProfileDetails.Text = ""
            ListBoxControlEncouragementProfileRelatedDuesKindsAndTypes.Items.Clear()
            If (grdviewEncouragementProfile.FocusedRowHandle > -1) Then

                Dim id As Integer = grdviewEncouragementProfile.GetFocusedRowCellValue(colId)
                MemoEditEncouragementProfileDetails.Text = EncouragementProfiles.GetEncouragementProfileAsText(id, AccessConnection.ConnectionString)
                Dim status As String = ""
                ' The zeros passed after the ID are used for every call from this form.
                Dim r = EncouragementProfiles.GetEncouragementProfileForDuesTypeAndKindInGroups(AccessConnection.ConnectionString, id, 0, 0, 0)

                For Each rw In r
                    ' Each row's Active flag becomes one of two fixed status words shown in the
                    ' list entry.
                    If rw.Active = True Then
                        status = "فعال"
                    Else
                        status = "غیر فعال"
                    End If

                    ' The dues type is checked first, so a row with both IDs set is listed by its
                    ' type title. A row with neither ID above zero is skipped. Each entry reads as
                    ' title, group name and status joined by "--", followed by a closing
                    ' parenthesis.
                    If rw.DuesTypeID > 0 Then
                        ListBoxControlEncouragementProfileRelatedDuesKindsAndTypes.Items.Add(rw.DuesTypeTitle & "--" & rw.GroupName & "--" & status & ")")
                    ElseIf rw.DuesKindID > 0 Then
                        ListBoxControlEncouragementProfileRelatedDuesKindsAndTypes.Items.Add(rw.DuesKindTitle & "--" & rw.GroupName & "--" & status & ")")
                    End If
                Next

            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("اشکال در برنامه:{0}{1}", vbCrLf, ex.Message), _
                                                             "خطا در برنامه", _
                                                             MessageBoxButtons.OK, _
                                                             MessageBoxIcon.Error, _
                                                             MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>
    ''' Double-clicking a row runs the Edit button's handler, so the same focused-row check applies.
    ''' </summary>
    Private Sub grdviewEncouragementProfile_DoubleClick(sender As Object, e As EventArgs) Handles grdviewEncouragementProfile.DoubleClick
        btnEdit.PerformClick()
    End Sub

    ''' <summary>
    ''' Double-clicking the related list opens the relate dialog for the focused profile, not for
    ''' the clicked list entry.
    ''' </summary>
    Private Sub ListBoxControlEncouragementProfileRelatedDuesKindsAndTypes_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxControlEncouragementProfileRelatedDuesKindsAndTypes.DoubleClick
        btnRelate.PerformClick()
    End Sub
End Class
