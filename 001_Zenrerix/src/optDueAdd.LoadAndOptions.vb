' Sets up a dues entry form when it loads and handles its options afterwards. Loading fills the
' group, dues kind and unit pickers, then restores the remembered options from the settings store.
' Each option toggle writes back to that store and then reloads the shared
' SingletonData.AllSettingValues cache, unless InLoading is set. The unit-selection radio group
' decides what cmbDueFor holds and which layout items are usable. cmbDueFor holds per-person link
' IDs when exactly one unit is picked, and the group codes 1, 2 and 3 otherwise. When the dues
' kind matches a configured kind, the kind and date handlers rebuild the additional title from the
' chosen month.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraLayout.Utils
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Partial Public Class optDueAdd
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' While InLoading is True, the settings handlers only adjust the layout and do not save
    ''' anything. PerformSave is read when the form closes to set the dialog result. AddChargeMode
    ''' is passed to the month-title helper.
    ''' </summary>
    Dim InLoading As Boolean, PerformSave As Boolean, AddChargeMode As Boolean

#Region " Load "
    ''' <summary>
    ''' Missing settings fall back to defaults: auto-round on, round amount empty, auto-pay off, pay
    ''' condition cash and SMS off. Any exception is shown as a load error, and the rest of the
    ''' setup is skipped.
    ''' </summary>
    Private Sub optDueAdd_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            GroupSelector1.LoadData(False, False, 0, False)
            ' With a single group there is nothing to choose, so the group item is hidden.
            If GroupSelector1.GetGroupsCount = 1 Then lciGroup.Visibility = LayoutVisibility.Never

            DuesKindSelector1.LoadData()
            MultiUnitSelector1.LoadData(0)

            Dim sTemp As String = SingletonData.GetSettingValue(StringList.optDue_AutoRoundValue, StringList.Val_Yes)
            If sTemp = StringList.Val_Yes Then tsRoundValue.IsOn = True Else tsRoundValue.IsOn = False
            txtRoundAmount.Text = SingletonData.GetSettingValue(StringList.optDue_AutoRoundValueWith, "")

            sTemp = SingletonData.GetSettingValue(StringList.optDue_IsAutoPay, StringList.Val_No)
            If sTemp = StringList.Val_Yes Then chkAutoPay.Checked = True Else chkAutoPay.Checked = False
            sTemp = SingletonData.GetSettingValue(StringList.optDue_AutoPayCondition, StringList.Val_Cash)
            ' Any stored condition other than the cash value maps to index 1, so an unknown value
            ' shows as the second option.
            If sTemp = StringList.Val_Cash Then cmbAutoPayCondition.SelectedIndex = 0 Else cmbAutoPayCondition.SelectedIndex = 1

            CalcEditValueConst.Text = 0
            CalcEditValueMetrazh.Text = 0
            CalcEditValuePersons.Text = 0

            ' A value of -1 or lower means no person was preselected. Index 3 is chosen before the
            ' ID is assigned, so that when its change handler runs, PersonSelector1 has already
            ' been loaded with its list.
            If preSelectedPerson > -1 Then
                rdgrpUnitSelection.SelectedIndex = 3
                PersonSelector1.EditValue = preSelectedPerson
            Else
                rdgrpUnitSelection.SelectedIndex = 2
            End If

            sTemp = SingletonData.GetSettingValue(StringList.optDue_SendSMS, StringList.Val_No)
            If sTemp = StringList.Val_Yes Then tsSendSMS.IsOn = True Else tsSendSMS.IsOn = False
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(StringList.ErrorOccuredOn, StringList.Loading, ex.Message), StringList.LoadError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ' This sits outside the Try block, so the flag is cleared even when loading failed
        ' partway.
        InLoading = False
    End Sub
#End Region

#Region " AutoCharge "
    Private Sub tsRoundValue_Toggled(ByVal sender As Object, ByVal e As EventArgs) Handles tsRoundValue.Toggled
        If Not InLoading Then
            ' The new value is saved under the current user, and then the whole settings cache is
            ' reloaded so that later GetSettingValue calls read it.
            If tsRoundValue.IsOn Then Settings.SetSettingValue(StringList.optDue_AutoRoundValue, StringList.Val_Yes, CurrentUser.UserID, SingletonData.DataConnection.ConnectionString) Else Settings.SetSettingValue(StringList.optDue_AutoRoundValue, StringList.Val_No, CurrentUser.UserID, SingletonData.DataConnection.ConnectionString)
            SingletonData.AllSettingValues = Settings.GetAllSettingValues(SingletonData.DataConnection.ConnectionString)
        End If
        ' This runs even while loading, so the restored value also sets the enabled state. The
        ' area and headcount handlers write the same property, and whichever handler runs last
        ' decides it.
        lciRoundAmount.Enabled = tsRoundValue.IsOn
    End Sub

    Private Sub chkAutoPay_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAutoPay.CheckedChanged
        If Not InLoading Then
            If chkAutoPay.Checked Then Settings.SetSettingValue(StringList.optDue_IsAutoPay, StringList.Val_Yes, CurrentUser.UserID, SingletonData.DataConnection.ConnectionString) Else Settings.SetSettingValue(StringList.optDue_IsAutoPay, StringList.Val_No, CurrentUser.UserID, SingletonData.DataConnection.ConnectionString)
            SingletonData.AllSettingValues = Settings.GetAllSettingValues(SingletonData.DataConnection.ConnectionString)
        End If
        lciAutoPayCondition.Enabled = chkAutoPay.Checked
    End Sub

    Private Sub cmbAutoPayCondition_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAutoPayCondition.SelectedIndexChanged
        If Not InLoading Then
            ' Index 0 saves the cash value and any other index saves credit, matching how Load
            ' maps them back.
            If cmbAutoPayCondition.SelectedIndex = 0 Then Settings.SetSettingValue(StringList.optDue_AutoPayCondition, StringList.Val_Cash, CurrentUser.UserID, SingletonData.DataConnection.ConnectionString) Else Settings.SetSettingValue(StringList.optDue_AutoPayCondition, StringList.Val_Credit, CurrentUser.UserID, SingletonData.DataConnection.ConnectionString)
            SingletonData.AllSettingValues = Settings.GetAllSettingValues(SingletonData.DataConnection.ConnectionString)
        End If
    End Sub
#End Region

    Private Sub chkConst_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkConst.CheckedChanged
        lciAmountConst.Enabled = chkConst.Checked
    End Sub

    Private Sub chkMetrazh_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkMetrazh.CheckedChanged
        lciAmountMetrazh.Enabled = chkMetrazh.Checked
        ' Rounding only concerns the area-based and per-person amounts. So both rounding items are
        ' enabled when at least one of those is checked, and the constant amount has no effect on
        ' them.
        If (chkMetrazh.Checked Or chkPersons.Checked) Then
            lciRoundValues.Enabled = True
            lciRoundAmount.Enabled = True
        Else
            lciRoundValues.Enabled = False
            lciRoundAmount.Enabled = False
        End If
    End Sub

    Private Sub chkPersons_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkPersons.CheckedChanged
        lciAmountPersons.Enabled = chkPersons.Checked
        If (chkMetrazh.Checked Or chkPersons.Checked) Then
            lciRoundValues.Enabled = True
            lciRoundAmount.Enabled = True
        Else
            lciRoundValues.Enabled = False
            lciRoundAmount.Enabled = False
        End If
    End Sub

#Region " UnitSelection "
    ''' <summary>
    ''' For exactly one unit, the list offers that unit's owner link and then its tenant link. Each
    ''' item's Value is the link ID from GetOwner or GetTenant; the person ID is only used to look
    ''' up the display name. A link value above -1 means that party exists, and when neither exists
    ''' the list stays empty.
    ''' </summary>
    Private Sub multiUnitSelector1_EditValueChanged() Handles MultiUnitSelector1.EditValueChanged
        Try
            Dim lst As List(Of Integer) = MultiUnitSelector1.EditValue
            cmbDueFor.Properties.Items.Clear()
            ' An empty selection takes the else branch and gets the group codes. A null EditValue
            ' throws at Count and is reported as a load error.
            If lst.Count = 1 Then
                Dim ownerUnitID As Integer = PersonUnit.GetOwner(lst(0), SingletonData.DataConnection.ConnectionString)
                If ownerUnitID > -1 Then
                    Dim ownerPersonID As Integer = PersonUnit.GetPersonID(ownerUnitID, SingletonData.DataConnection.ConnectionString)
                    Dim imgComboItem As ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                    imgComboItem.Description = Persons.GetNameOf(ownerPersonID, SingletonData.DataConnection.ConnectionString) + " (" + StringList.Owner + ")"
                    imgComboItem.Value = ownerUnitID
                    Dim index As Integer = cmbDueFor.Properties.Items.Add(imgComboItem)
                End If

                Dim tenantUnitID As Integer = PersonUnit.GetTenant(lst(0), SingletonData.DataConnection.ConnectionString)
                If tenantUnitID > -1 Then
                    Dim tenantPesonID As Integer = PersonUnit.GetPersonID(tenantUnitID, SingletonData.DataConnection.ConnectionString)
                    Dim imgComboItem As ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                    imgComboItem.Description = Persons.GetNameOf(tenantPesonID, SingletonData.DataConnection.ConnectionString) + " (" + StringList.Tenant + ")"
                    imgComboItem.Value = tenantUnitID
                    Dim index As Integer = cmbDueFor.Properties.Items.Add(imgComboItem)
                End If

                ' When both parties exist, the owner was added first, so it becomes the default.
                cmbDueFor.SelectedIndex = 0
                ' The paid option is only offered when the dues go to one known party. Elsewhere
                ' it is hidden and unchecked, so a stale tick cannot carry over.
                lciDuesIsPaid.Visibility = LayoutVisibility.Always
            Else
                Dim imgComboItem As ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                imgComboItem.Description = StringList.AllMembers
                imgComboItem.Value = 1
                Dim index As Integer = cmbDueFor.Properties.Items.Add(imgComboItem)

                imgComboItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                imgComboItem.Description = StringList.AllOwners
                imgComboItem.Value = 2
                index = cmbDueFor.Properties.Items.Add(imgComboItem)

                imgComboItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                imgComboItem.Description = StringList.AllTenants
                imgComboItem.Value = 3
                index = cmbDueFor.Properties.Items.Add(imgComboItem)

                cmbDueFor.SelectedIndex = 0
                lciDuesIsPaid.Visibility = LayoutVisibility.Never
                chkDuesIsPaid.Checked = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(StringList.ErrorOccuredOn, StringList.Loading, ex.Message), StringList.LoadError, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub rdgrpUnitSelection_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdgrpUnitSelection.SelectedIndexChanged
        ' Indexes 0 and 1 both use the group codes with the unit list disabled. Index 2 picks
        ' units, and index 3 targets a single person.
        Select Case rdgrpUnitSelection.SelectedIndex
            Case 0, 1
                lciGroup.Visibility = LayoutVisibility.Never
                lciUnits.Enabled = False
                lciDueFor.Enabled = True
                lciPerson.Enabled = False
                lciMetrazh.Enabled = True
                lciPersons.Enabled = True

                cmbDueFor.Properties.Items.Clear()
                Dim imgComboItem As ImageComboBoxItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                imgComboItem.Description = StringList.AllMembers
                imgComboItem.Value = 1
                Dim index As Integer = cmbDueFor.Properties.Items.Add(imgComboItem)

                imgComboItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                imgComboItem.Description = StringList.AllOwners
                imgComboItem.Value = 2
                index = cmbDueFor.Properties.Items.Add(imgComboItem)

                imgComboItem = New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                imgComboItem.Description = StringList.AllTenants
                imgComboItem.Value = 3
                index = cmbDueFor.Properties.Items.Add(imgComboItem)

                cmbDueFor.SelectedIndex = 0
                lciDuesIsPaid.Visibility = LayoutVisibility.Never
                chkDuesIsPaid.Checked = False
            Case 2
                lciGroup.Visibility = LayoutVisibility.Never
                lciUnits.Enabled = True
                lciDueFor.Enabled = True
                lciPerson.Enabled = False
                lciMetrazh.Enabled = True
                lciPersons.Enabled = True
                lciDuesIsPaid.Visibility = LayoutVisibility.Never
                chkDuesIsPaid.Checked = False
                ' The other modes leave their 1/2/3 codes in cmbDueFor, so it is filled again for
                ' the units still chosen: one unit takes its own people's link IDs.
                multiUnitSelector1_EditValueChanged()
            Case 3
                PersonSelector1.LoadData(PersonListScheme.DefaultScheme, False, 0, False, , 0, 0, 0, False, PersonType.Tenant, True, PersonType.Tenant, True, False)
                lciGroup.Visibility = LayoutVisibility.Always
                lciUnits.Enabled = False
                lciDueFor.Enabled = False
                lciPerson.Enabled = True
                ' Unchecking these runs their handlers, which disable both rounding items because
                ' neither is checked any more.
                chkMetrazh.Checked = False
                lciMetrazh.Enabled = False
                chkPersons.Checked = False
                lciPersons.Enabled = False
                lciDuesIsPaid.Visibility = LayoutVisibility.Always
        End Select
    End Sub
#End Region

    Private Sub chkSpecDeadline_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSpecDeadline.CheckedChanged
        lciSpecDeadlineDate.Enabled = chkSpecDeadline.Checked
    End Sub

    Private Sub optDueAdd_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Setting DialogResult here overrides whatever result closed the form, so the caller sees
        ' Yes once PerformSave is set.
        If PerformSave Then DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

#Region " TitleMonthCorrection "
    Private Sub duesKindSelector1_EditValueChanged() Handles DuesKindSelector1.EditValueChanged
        Try
            Dim currentKind As Integer? = DuesKindSelector1.EditValue
            ' A null kind makes the comparison Nothing, which If treats as false, so the title is
            ' left alone. The configured kind defaults to 0 when the setting is missing.
            If currentKind = Convert.ToInt32(SingletonData.GetSettingValue(StringList.optDueKind_Grass, 0)) Then
                ' Only the first seven characters of the date text are passed on. Shorter text
                ' makes Substring throw, and the empty Catch then leaves the title unchanged.
                txtAdditionalTitle.Text = PersianTools.GetMonthlyChargeYearMonthAsMonthName(PersianDatePickerDate.PersianText.Text.Substring(0, 7), AddChargeMode)
            End If
        Catch ex As Exception
            'Donothing
        End Try
    End Sub

    Private Sub PersianDatePickerDate_DateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PersianDatePickerDate.DateChanged
        Try
            Dim currentKind As Integer? = DuesKindSelector1.EditValue
            ' Same test as the kind handler, so changing either the kind or the date produces the
            ' same title.
            If currentKind = Convert.ToInt32(SingletonData.GetSettingValue(StringList.optDueKind_Grass, 0)) Then
                txtAdditionalTitle.Text = PersianTools.GetMonthlyChargeYearMonthAsMonthName(PersianDatePickerDate.PersianText.Text.Substring(0, 7), AddChargeMode)
            End If
        Catch ex As Exception
            'Donothing
        End Try
    End Sub
#End Region

#Region " SendSMS "
    Private Sub tsSendSMS_Toggled(ByVal sender As Object, ByVal e As EventArgs) Handles tsSendSMS.Toggled
        If Not InLoading Then
            If tsSendSMS.IsOn Then Settings.SetSettingValue(StringList.optDue_SendSMS, StringList.Val_Yes, CurrentUser.UserID, SingletonData.DataConnection.ConnectionString) Else Settings.SetSettingValue(StringList.optDue_SendSMS, StringList.Val_No, CurrentUser.UserID, SingletonData.DataConnection.ConnectionString)
            SingletonData.AllSettingValues = Settings.GetAllSettingValues(SingletonData.DataConnection.ConnectionString)
        End If
        ' The label follows the switch even during loading, so a restored SMS setting shows the
        ' notice straight away.
        If tsSendSMS.IsOn Then lblSMSWillBeSent.Visibility = LayoutVisibility.Always Else lblSMSWillBeSent.Visibility = LayoutVisibility.Never
    End Sub
#End Region

End Class
