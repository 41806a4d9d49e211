' Lists penalty profiles in a grid and shows the selected profile's text details and its links to
' dues types or kinds for groups. The form also edits several penalty-related application
' settings. LoadData fills the grid and the settings editors, and the Add, Edit, Delete and Relate
' handlers reopen dialogs and then reload or refresh. The myLoad flag stops the two toggle
' switches from saving while Load sets their starting state. After every settings write,
' AppSettings.SystemSettingValues is reloaded so the rest of the program sees the new values.
Imports DevExpress.XtraEditors, DevExpress.XtraTab, DevExpress.XtraGrid.Views.Grid, DevExpress.Utils.Frames, DevExpress.XtraGrid.Columns, DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports Zenrerix.Core.Access, Zenrerix.Core.Classes
Imports Zenrerix.Core.Classes.Others
Public Class mngPenaltyProfiles
    ''' <summary>
    ''' Holds the table bound to the grid; LoadData replaces it on every reload.
    ''' </summary>
    Dim MyTable As DataTable
    ''' <summary>
    ''' Stays True until Load has set both toggles; if Load throws before the end, it stays True and
    ''' toggling never saves.
    ''' </summary>
    Dim myLoad As Boolean = True

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' LoadData runs first, so the grid and settings editors are filled before the toggles are set.
    ''' </summary>
    Private Sub mngPenaltyProfiles_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            LoadData()

            ' The check is an exact, case-sensitive match on "True"; any other stored value, such
            ' as "true" or "1", leaves the switch off.
            Dim sendSmsAfterLeaveSave As String = AppSettings.GetSettingValue(SettingsKeys.AllowSendSMSAfterPayrollSave, MySettingValues.FalseString)
            If sendSmsAfterLeaveSave = "True" Then
                tsSendSMS.IsOn = True
            Else
                tsSendSMS.IsOn = False
            End If

            ' Reuses the same local variable to read the confirm-before-insert setting.
            sendSmsAfterLeaveSave = AppSettings.GetSettingValue(SettingsKeys.ConfirmBeforeInsert, MySettingValues.FalseString)
            If sendSmsAfterLeaveSave = "True" Then
                tsConfirmBeforeInsert.IsOn = True
            Else
                tsConfirmBeforeInsert.IsOn = False
            End If

            ' Only after this point do the Toggled handlers write changes back to the settings
            ' store.
            myLoad = False
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(MyMessages.LoadingDataError, MyMessages.PenaltyProfile, ex.Message), MyMessages.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Called on load and after every add, edit or delete, so grid rows and the three settings
    ''' editors always reflect stored values.
    ''' </summary>
    Sub LoadData()
        Try
            ' Rebinding the grid to a new table resets focus, which is why btnEdit saves and
            ' restores the row handle.
            MyTable = PenaltyProfiles.GetPenaltyProfilesAsDataTable(AppSettings.AppConn.ConnectionString)
            grdPenaltyProfiles.DataSource = MyTable
            grdviewPenaltyProfiles.BestFitColumns()

            'load setting values for penalties
            cmbPenaltyRecordingTimeTypeID.EditValue = System.Convert.ToByte(AppSettings.GetSettingValue(SettingsKeys.PenaltyRecordTimingKey, SettingsDefaultValues.PenaltyRecordTimingDefaultValue))
            ' If the stored value is not a Boolean string, the conversion throws and the catch
            ' below shows the loading error.
            chkUseRounding.Checked = System.Convert.ToBoolean(AppSettings.GetSettingValue(SettingsKeys.UseMoneyRounding, SettingsDefaultValues.UseMoneyRoundingDefaultValue))
            ' Falls back to 1000 when no round amount is stored.
            txtRoundAmount.EditValue = AppSettings.GetSettingValue(SettingsKeys.RoundAmount, CStr(1000))
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(MyMessages.LoadingDataError, MyMessages.PenaltyProfile, ex.Message), MyMessages.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the editor for the focused profile and reloads only when the dialog returns Yes.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' Negative handles mean no data row is focused, for example an empty grid.
            If grdviewPenaltyProfiles.FocusedRowHandle > -1 Then
                Dim penaltyEdit As New mngPenaltyProfileEdit

                penaltyEdit.PenaltyProfileID = grdviewPenaltyProfiles.GetFocusedRowCellValue("Id")
                If penaltyEdit.ShowDialog = DialogResult.Yes Then
                    ' The handle is kept before reloading and set again afterwards, so focus
                    ' returns to the same position, not necessarily the same profile if the order
                    ' changed.
                    Dim rowHandle As Integer = grdviewPenaltyProfiles.FocusedRowHandle
                    LoadData()
                    grdviewPenaltyProfiles.FocusedRowHandle = rowHandle
                End If
                penaltyEdit.Dispose()
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(MyMessages.LoadingDataError, MyMessages.PenaltyProfile, ex.Message), MyMessages.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the details memo and the relation list for the focused row; btnRelate also calls it
    ''' directly with Nothing arguments, which works because sender and e are never read.
    ''' </summary>
    Private Sub grdviewPenaltyProfiles_FocusedRowObjectChanged(sender As Object, e As FocusedRowObjectChangedEventArgs) Handles grdviewPenaltyProfiles.FocusedRowObjectChanged
        Try
            ' Clearing first means both controls stay empty when no row is focused.
            MemoEditPenaltyProfileDetails.Text = ""
            ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.Items.Clear()

            If grdviewPenaltyProfiles.FocusedRowHandle > -1 Then
                Dim m_PenaltyProfileId As Integer = grdviewPenaltyProfiles.GetFocusedRowCellValue(colId)

                Dim details As String = PenaltyProfiles.GetPenaltyProfileAsText(m_PenaltyProfileId, AppSettings.AppConn.ConnectionString)
                MemoEditPenaltyProfileDetails.Text = details

                'Add Penalty profile related groups and users
                Dim strActiveMsg As String = ""
                ' Passes the profile id followed by three zero arguments.
                Dim RelationDetails As List(Of PenaltyProfileForDuesTypeAndKindInGroups) = PenaltyProfiles.GetPenaltyProfileForDuesTypeAndKindInGroups(AppSettings.AppConn.ConnectionString, m_PenaltyProfileId, 0, 0, 0)
                For Each itr As PenaltyProfileForDuesTypeAndKindInGroups In RelationDetails
                    If itr.Active Then
                        strActiveMsg = "فعال"
                    Else
                        strActiveMsg = "غیرفعال"
                    End If

                    ' A type takes precedence over a kind; a relation whose DuesTypeID and
                    ' DuesKindID are both zero or less adds no item.
                    If itr.DuesTypeID > 0 Then
                        ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.Items.Add(itr.DuesTypeTitle & "  برای گروه  " & itr.GroupName & " (" & strActiveMsg & ")" & " ")
                    ElseIf itr.DuesKindID > 0 Then
                        ' The returned index is stored but not used afterwards.
                        Dim idx As Integer = ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.Items.Add(itr.DuesKindTitle & "  برای گروه  " & itr.GroupName & " (" & strActiveMsg & ")" & " ")
                    End If
                Next
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(MyMessages.LoadingDataError, MyMessages.PenaltyProfile, ex.Message), MyMessages.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Dim mngPenaltyProfileEdit As New mngPenaltyProfileEdit
            If mngPenaltyProfileEdit.ShowDialog = DialogResult.Yes Then
                LoadData()
            End If
            mngPenaltyProfileEdit.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(MyMessages.LoadingDataError, MyMessages.PenaltyProfile, ex.Message), MyMessages.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Deleting depends on the relation list filled by the focus handler: any listed item blocks
    ''' the delete.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If grdviewPenaltyProfiles.FocusedRowHandle > -1 Then
                If ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.ItemCount > 0 Then
                    Dim result As DialogResult = XtraMessageBox.Show(MyMessages.DeleteReferencesFirst, MyMessages.Notification)
                    Return
                End If
                ' Cancel is the default button, so pressing Enter does not delete.
                Dim Result0 As DialogResult = XtraMessageBox.Show(MyMessages.SureToDeleteItem, MyMessages.Confirmation, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button3)
                If Result0 = DialogResult.Yes Then
                    Dim PenaltyProfileId As Integer = grdviewPenaltyProfiles.GetFocusedRowCellValue(colId)
                    ' The logged-in user is passed with the delete.
                    PenaltyProfiles.DeletePenaltyProfile(PenaltyProfileId, LoginInfo.LogedUser, AppSettings.AppConn.ConnectionString)
                    LoadData()
                End If
            End If
        Catch ex As Exception
            ' A foreign-key failure is recognised only by an exact match of the exception message
            ' against AccessMessages.FKConstraintRefError; any other error shows the generic
            ' loading error.
            If ex.Message = AccessMessages.FKConstraintRefError Then
                XtraMessageBox.Show(MyMessages.DeleteReferencesFirst2, MyMessages.Notification, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Else
                Dim result As DialogResult = XtraMessageBox.Show(String.Format(MyMessages.LoadingDataError, MyMessages.PenaltyProfile, ex.Message), MyMessages.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Opens the relation dialog for the focused profile, then rebuilds only the side list; the
    ''' grid itself is not reloaded.
    ''' </summary>
    Private Sub btnRelate_Click(sender As Object, e As EventArgs) Handles btnRelate.Click
        Try
            If grdviewPenaltyProfiles.FocusedRowHandle > -1 Then
                Dim MypenaltyProfileId As Integer = grdviewPenaltyProfiles.GetFocusedRowCellValue(colId)
                Dim mngPenaltyProfileDuesKinds As New mngPenaltyProfileDuesKinds
                mngPenaltyProfileDuesKinds.PenaltyProfileId = MypenaltyProfileId
                mngPenaltyProfileDuesKinds.ShowDialog()
                mngPenaltyProfileDuesKinds.Dispose()

                ' Refreshes the relation list so that btnDelete's item-count check sees the
                ' relations as they are after the dialog closes.
                grdviewPenaltyProfiles_FocusedRowObjectChanged(Nothing, Nothing)
            End If
        Catch ex As Exception
            Dim result As DialogResult = XtraMessageBox.Show(String.Format(MyMessages.LoadingDataError, MyMessages.PenaltyProfile, ex.Message), MyMessages.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Uses PerformClick so a double-click goes through the same focused-row checks as the Edit
    ''' button.
    ''' </summary>
    Private Sub grdviewPenaltyProfiles_DoubleClick(sender As Object, e As EventArgs) Handles grdviewPenaltyProfiles.DoubleClick
        btnEdit.PerformClick()
    End Sub

    ''' <summary>
    ''' A double-click on a relation opens the relation dialog for the profile focused in the grid,
    ''' not for the clicked list item.
    ''' </summary>
    Private Sub ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes_DoubleClick(sender As Object, e As EventArgs) Handles ListBoxControlPenaltyProfileRelatedDuesKindsAndTypes.DoubleClick
        btnRelate.PerformClick()
    End Sub

    ''' <summary>
    ''' Writes the three editor values under the current user, then reloads every setting into
    ''' AppSettings.SystemSettingValues; the flyout appears only if all writes succeed.
    ''' </summary>
    Private Sub btnSaveSettings_Click(sender As Object, e As EventArgs) Handles btnSaveSettings.Click
        Try
            Settings.SetSettingValue(SettingsKeys.PenaltyRecordTimingKey, cmbPenaltyRecordingTimeTypeID.EditValue, LoginInfo.LogedUser, AppSettings.AppConn.ConnectionString)

            Settings.SetSettingValue(SettingsKeys.UseMoneyRounding, chkUseRounding.Checked, LoginInfo.LogedUser, AppSettings.AppConn.ConnectionString)
            Settings.SetSettingValue(SettingsKeys.RoundAmount, txtRoundAmount.EditValue, LoginInfo.LogedUser, AppSettings.AppConn.ConnectionString)

            AppSettings.SystemSettingValues = Settings.GetAllSettingValues(AppSettings.AppConn.ConnectionString)
            FlyoutPanel1.ShowPopup()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(MyMessages.LoadingDataError, MyMessages.PenaltyProfile, ex.Message), MyMessages.Err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Also fires when LoadData sets Checked to a different value, so the round amount item follows
    ''' the stored setting.
    ''' </summary>
    Private Sub chkUseRounding_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseRounding.CheckedChanged
        lciRoundAmount.Enabled = chkUseRounding.Checked
    End Sub

    ''' <summary>
    ''' Saves straight away with no Save button: on stores the value returned by A.i.hh(14471), off
    ''' stores FalseString, and then the settings cache is reloaded.
    ''' </summary>
    Private Sub tsSendSMS_Toggled(sender As Object, e As EventArgs) Handles tsSendSMS.Toggled
        If Not myLoad Then
            If tsSendSMS.IsOn Then
                Settings.SetSettingValue(SettingsKeys.AllowSendSMSAfterPayrollSave, A.i.hh(14471), LoginInfo.LogedUser, AppSettings.AppConn.ConnectionString)
            Else
                Settings.SetSettingValue(SettingsKeys.AllowSendSMSAfterPayrollSave, MySettingValues.FalseString, LoginInfo.LogedUser, AppSettings.AppConn.ConnectionString)
            End If
            AppSettings.SystemSettingValues = Settings.GetAllSettingValues(AppSettings.AppConn.ConnectionString)
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as the SMS toggle, but for the confirm-before-insert setting.
    ''' </summary>
    Private Sub tsConfirmBeforeInsert_Toggled(sender As Object, e As EventArgs) Handles tsConfirmBeforeInsert.Toggled
        If Not myLoad Then
            If tsConfirmBeforeInsert.IsOn Then
                Settings.SetSettingValue(SettingsKeys.ConfirmBeforeInsert, A.i.hh(14471), LoginInfo.LogedUser, AppSettings.AppConn.ConnectionString)
            Else
                Settings.SetSettingValue(SettingsKeys.ConfirmBeforeInsert, MySettingValues.FalseString, LoginInfo.LogedUser, AppSettings.AppConn.ConnectionString)
            End If
            AppSettings.SystemSettingValues = Settings.GetAllSettingValues(AppSettings.AppConn.ConnectionString)
        End If
    End Sub
End Class
