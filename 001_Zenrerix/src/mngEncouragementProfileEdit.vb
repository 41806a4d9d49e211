' A dialog that creates or edits one encouragement profile through the EncouragementProfiles
' access calls. On load it either keeps the designed empty layout for a new record or fills every
' control from the stored profile. On save it copies the controls back into a profile object and
' then calls create or update. Toggle, radio-group and check-box handlers only show, hide or
' enable layout items; they never clear values. The _IsSaved flag set by a save is turned into
' DialogResult.Yes when the form closes, so the opener can tell whether anything was written.
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors

Public Class mngEncouragementProfileEdit

    ''' <summary>
    ''' Becomes True only after a save reaches its end without an exception; it is never reset, so
    ''' one successful save marks the whole session as saved even if later saves fail.
    ''' </summary>
    Dim _IsSaved As Boolean = False
    ''' <summary>
    ''' Set by the caller before the form is shown; 0 means a new profile, and any other value is
    ''' the key used to load and update.
    ''' </summary>
    Public EncouragementProfileID As Integer = 0

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds the profile from the controls and writes it, showing the flyout panel on success and
    ''' a message box on any exception.
    ''' </summary>
    Private Sub btnSaveChanges_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveChanges.Click
        Try
            ' When validation fails the handler does nothing further, leaving the validation
            ' provider to mark the offending editors.
            If DxValidationProvider1.Validate() = True Then
                Dim objEncouragementProfile As EncouragementProfile

                ' For an existing profile the stored record is fetched first, so any properties
                ' this form does not set keep their stored values through the update.
                If EncouragementProfileID = 0 Then
                    objEncouragementProfile = New EncouragementProfile
                Else
                    objEncouragementProfile = EncouragementProfiles.GetEncouragementProfile(EncouragementProfileID, DbSettings.ConnectionString)
                End If
                objEncouragementProfile.Title = txtTilte.Text
                objEncouragementProfile.Description = MemoExEditComment.Text

                objEncouragementProfile.PaidOnline = tsPaidOnlineOn.IsOn
                ' Radio index 0 means percent and any other index means amount; exactly one of the
                ' two flags is set True, and Load maps AmountOn True back to index 1 to match.
                If rdrgrpPaidOnlineKind.SelectedIndex = 0 Then
                    objEncouragementProfile.PaidOnlineAmountOn = False
                    objEncouragementProfile.PaidOnlinePercentOn = True
                Else
                    objEncouragementProfile.PaidOnlineAmountOn = True
                    objEncouragementProfile.PaidOnlinePercentOn = False
                End If
                ' Both the amount and the percent are saved whichever kind is chosen, and a hidden
                ' group (switch off) is still saved, so the flags alone decide which value
                ' applies.
                objEncouragementProfile.PaidOnlineAmount = txtPaidOnlineAmount.Text
                objEncouragementProfile.PaidOnlinePercent = spnedtPaidOnlinePercent.EditValue

                objEncouragementProfile.PaidToDate = tsPaidToDateOn.IsOn
                If rdrgrpPaidToDateKind.SelectedIndex = 0 Then
                    objEncouragementProfile.PaidToDateAmountOn = False
                    objEncouragementProfile.PaidToDatePercentOn = True
                Else
                    objEncouragementProfile.PaidToDateAmountOn = True
                    objEncouragementProfile.PaidToDatePercentOn = False
                End If
                objEncouragementProfile.PaidToDateAmount = txtPaidToDateAmount.Text
                objEncouragementProfile.PaidToDatePercent = spnedtPaidToDatePercent.EditValue
                objEncouragementProfile.PaidToDateDay = spnedtPaidToDateDay.EditValue


                objEncouragementProfile.EnoughCreditOn = tsEnoughCreditOn.IsOn
                If rdrgrpEnoughCreditKind.SelectedIndex = 0 Then
                    objEncouragementProfile.EnoughCreditAmountOn = False
                    objEncouragementProfile.EnoughCreditPercentOn = True
                Else
                    objEncouragementProfile.EnoughCreditAmountOn = True
                    objEncouragementProfile.EnoughCreditPercentOn = False
                End If
                objEncouragementProfile.EnoughCreditAmount = txtEnoughCreditAmount.Text
                objEncouragementProfile.EnoughCreditPercent = spnedtEnoughCreditPercent.EditValue


                objEncouragementProfile.GoodDealler = tsGoodDeallerOn.IsOn
                If rdrgrpGoodDeallerKind.SelectedIndex = 0 Then
                    objEncouragementProfile.GoodDeallerAmountOn = False
                    objEncouragementProfile.GoodDeallerPercentOn = True
                Else
                    objEncouragementProfile.GoodDeallerAmountOn = True
                    objEncouragementProfile.GoodDeallerPercentOn = False
                End If
                objEncouragementProfile.GoodDeallerAmount = txtGoodDeallerAmount.Text
                objEncouragementProfile.GoodDeallerPercent = spnedtGoodDeallerPercent.EditValue
                objEncouragementProfile.GoodDeallerMonths = spnedtGoodDeallerMonths.EditValue
                objEncouragementProfile.GoodDeallerToDay = spnedtGoodDeallerToDay.EditValue


                ' The check boxes only enable their editors, so the limit values are saved even
                ' while their flag is off.
                objEncouragementProfile.MaxPercentOn = chkMaxPercent.Checked
                objEncouragementProfile.MaxPercent = spnedtMaxPercent.EditValue

                objEncouragementProfile.MaxAmountOn = chkMaxAmount.Checked
                objEncouragementProfile.MaxAmount = txtMaxAmount.Text

                objEncouragementProfile.OnlyForWithoutDebtPerson = chkOnlyForWithoutDebtPerson.Checked

                ' After a create, the returned ID is stored in the field, so a second click on
                ' save in the same session updates that record instead of creating a duplicate.
                If EncouragementProfileID = 0 Then
                    EncouragementProfileID = EncouragementProfiles.CreateEncouragementProfile(objEncouragementProfile, CurrentUserID, DbSettings.ConnectionString)
                Else
                    Dim IsSaved = EncouragementProfiles.UpdateEncouragementProfile(objEncouragementProfile, CurrentUserID, DbSettings.ConnectionString)
                End If

                ' The form stays open after saving; the flyout is the only confirmation, and
                ' closing the form later is what reports the save.
                FlyoutPanel1.ShowPopup()
                _IsSaved = True

            End If

        Catch ex As System.Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(MsgGeneralError, ERORR_TITLE, ex.Message), ERORR_CONECTION_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Only a completed save forces DialogResult.Yes; otherwise the result is whatever the close
    ''' produced.
    ''' </summary>
    Private Sub mngEncouragementProfileEdit_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If _IsSaved = True Then
            DialogResult = Windows.Forms.DialogResult.Yes
        End If
    End Sub

    ''' <summary>
    ''' Fills the editors for an existing profile; for a new one it only sets the window title and
    ''' button caption and leaves the designed defaults.
    ''' </summary>
    Private Sub mngEncouragementProfileEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            If EncouragementProfileID = 0 Then
                Me.Text = "پروفایل تشویقی"
                btnSaveChanges.Text = "ذخیره اطلاعات پروفایل تشویقی"
            Else
                ' The record is read again on save rather than reused from here, so changes made
                ' elsewhere between load and save become the base for the update.
                Dim objEncouragementProfile = EncouragementProfiles.GetEncouragementProfile(EncouragementProfileID, DbSettings.ConnectionString)

                txtTilte.Text = objEncouragementProfile.Title
                MemoExEditComment.Text = objEncouragementProfile.Description

                tsPaidOnlineOn.IsOn = objEncouragementProfile.PaidOnline
                ' Only the amount flag is read, so a stored profile with both flags False opens on
                ' index 0 and is saved back with the percent flag True.
                If objEncouragementProfile.PaidOnlineAmountOn = True Then
                    rdrgrpPaidOnlineKind.SelectedIndex = 1
                Else
                    rdrgrpPaidOnlineKind.SelectedIndex = 0
                End If
                txtPaidOnlineAmount.Text = objEncouragementProfile.PaidOnlineAmount
                spnedtPaidOnlinePercent.EditValue = objEncouragementProfile.PaidOnlinePercent

                tsPaidToDateOn.IsOn = objEncouragementProfile.PaidToDate
                If objEncouragementProfile.PaidToDateAmountOn = True Then
                    rdrgrpPaidToDateKind.SelectedIndex = 1
                Else
                    rdrgrpPaidToDateKind.SelectedIndex = 0
                End If
                txtPaidToDateAmount.Text = objEncouragementProfile.PaidToDateAmount
                spnedtPaidToDatePercent.EditValue = objEncouragementProfile.PaidToDatePercent
                spnedtPaidToDateDay.EditValue = objEncouragementProfile.PaidToDateDay

                tsEnoughCreditOn.IsOn = objEncouragementProfile.EnoughCreditOn
                If objEncouragementProfile.EnoughCreditAmountOn = True Then
                    rdrgrpEnoughCreditKind.SelectedIndex = 1
                Else
                    rdrgrpEnoughCreditKind.SelectedIndex = 0
                End If
                txtEnoughCreditAmount.Text = objEncouragementProfile.EnoughCreditAmount
                spnedtEnoughCreditPercent.EditValue = objEncouragementProfile.EnoughCreditPercent

                tsGoodDeallerOn.IsOn = objEncouragementProfile.GoodDealler
                If objEncouragementProfile.GoodDeallerAmountOn = True Then
                    rdrgrpGoodDeallerKind.SelectedIndex = 1
                Else
                    rdrgrpGoodDeallerKind.SelectedIndex = 0
                End If
                txtGoodDeallerAmount.Text = objEncouragementProfile.GoodDeallerAmount
                spnedtGoodDeallerPercent.EditValue = objEncouragementProfile.GoodDeallerPercent
                spnedtGoodDeallerMonths.EditValue = objEncouragementProfile.GoodDeallerMonths
                spnedtGoodDeallerToDay.EditValue = objEncouragementProfile.GoodDeallerToDay

                chkMaxPercent.Checked = objEncouragementProfile.MaxPercentOn
                spnedtMaxPercent.EditValue = objEncouragementProfile.MaxPercent
                chkMaxAmount.Checked = objEncouragementProfile.MaxAmountOn
                txtMaxAmount.Text = objEncouragementProfile.MaxAmount
                chkOnlyForWithoutDebtPerson.Checked = objEncouragementProfile.OnlyForWithoutDebtPerson
            End If
        Catch ex As System.Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(MsgGeneralError, ERORR_TITLE, ex.Message), ERORR_CONECTION_TITLE, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Visibility is toggled between Always and Never only; the editors inside keep their values
    ''' while hidden.
    ''' </summary>
    Private Sub tsPaidOnlineOn_Toggled(sender As System.Object, e As System.EventArgs) Handles tsPaidOnlineOn.Toggled
        If tsPaidOnlineOn.IsOn = True Then
            lcgPaidOnline.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lcgPaidOnline.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Index 0 enables only the percent item and index 1 only the amount item; any other index,
    ''' such as no selection, disables both.
    ''' </summary>
    Private Sub rdrgrpPaidOnlineKind_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdrgrpPaidOnlineKind.SelectedIndexChanged
        lciPaidOnlinePercent.Enabled = rdrgrpPaidOnlineKind.SelectedIndex = 0
        lciPaidOnlineAmount.Enabled = rdrgrpPaidOnlineKind.SelectedIndex = 1
    End Sub

    Private Sub tsPaidToDateOn_Toggled(sender As System.Object, e As System.EventArgs) Handles tsPaidToDateOn.Toggled
        If tsPaidToDateOn.IsOn = True Then
            lcgPaidToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lcgPaidToDate.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub tsEnoughCreditOn_Toggled(sender As System.Object, e As System.EventArgs) Handles tsEnoughCreditOn.Toggled
        If tsEnoughCreditOn.IsOn = True Then
            lcgEnoughCredit.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lcgEnoughCredit.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub rdrgrpPaidToDateKind_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdrgrpPaidToDateKind.SelectedIndexChanged
        lciPaidToDatePercent.Enabled = rdrgrpPaidToDateKind.SelectedIndex = 0
        lciPaidToDateAmount.Enabled = rdrgrpPaidToDateKind.SelectedIndex = 1
    End Sub

    Private Sub rdrgrpEnoughCreditKind_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdrgrpEnoughCreditKind.SelectedIndexChanged
        lciEnoughCreditPercent.Enabled = rdrgrpEnoughCreditKind.SelectedIndex = 0
        lciEnoughCreditAmount.Enabled = rdrgrpEnoughCreditKind.SelectedIndex = 1
    End Sub

    Private Sub tsGoodDeallerOn_Toggled(sender As System.Object, e As System.EventArgs) Handles tsGoodDeallerOn.Toggled
        If tsGoodDeallerOn.IsOn = True Then
            lcgGoodDealler.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lcgGoodDealler.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    Private Sub rdrgrpGoodDeallerKind_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles rdrgrpGoodDeallerKind.SelectedIndexChanged
        lciGoodDeallerPercent.Enabled = rdrgrpGoodDeallerKind.SelectedIndex = 0
        lciGoodDeallerAmount.Enabled = rdrgrpGoodDeallerKind.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Enables the maximum-percent editor only while its check box is ticked, with the same rule
    ''' for the maximum amount below.
    ''' </summary>
    Private Sub chkMaxPercent_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkMaxPercent.CheckedChanged
        lciMaxPercent.Enabled = chkMaxPercent.Checked
    End Sub

    Private Sub chkMaxAmount_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkMaxAmount.CheckedChanged
        lciMaxAmount.Enabled = chkMaxAmount.Checked
    End Sub

End Class
