' Handles the main form's ribbon and sidebar actions for dues, loans, reports and logs, plus the
' unit and person selectors that drive the sidebar summary. Most ribbon handlers open a modal
' dialog and dispose it afterwards. Before showing the dialog, they restore its last size from a
' per-user registry value stored as width;height under the key named by My.MySettings.RegistryKey.
' The two selector handlers enable or disable their action buttons depending on whether an id
' above zero is chosen, and fill summary labels from the data-access layer. Dialogs that can
' change dues are followed by AddDues(True) or FilterDues; sidebar actions also re-run the
' matching selector handler so the summary reflects the edits.
Imports Persia
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess
Imports DevExpress.Portable.Input
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraPdfViewer
Imports Microsoft.Win32

Partial Public Class coreMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens the dues-kinds manager modally and lets the Using block dispose it after ShowDialog
    ''' returns; its size value is named by the form type's full name rather than by a fixed string.
    ''' </summary>
    Private Sub btnDuesKinds_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDuesKinds.ItemClick
        Using frm As New mngDuesKinds
            Dim str As String
            ' CreateSubKey opens the per-user key or creates it when absent, so the read never
            ' fails for a missing key; GetValue returns Nothing when no size has been saved yet.
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
                str = key.GetValue(GetType(mngDuesKinds).ToString)
            End Using
            ' A saved size is applied only when one exists: Nothing compares equal to "" in Visual
            ' Basic, so a missing value skips this block, as does a value equal to divClose,
            ' leaving the designer's window state and size.
            If str <> divClose And str <> "" Then
                frm.WindowState = FormWindowState.Normal
                ' The stored text is split at the first semicolon into width and height, converted
                ' implicitly to integers; for example "900;650" gives Width 900 and Height 650.
                ' WindowState is set to Normal first so the restored size takes effect instead of
                ' a maximized layout.
                frm.Width = str.Substring(0, str.IndexOf(";"))
                frm.Height = str.Substring(str.IndexOf(";") + 1)
            End If

            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Same size-restore pattern as the dues-kinds handler, but under the fixed value name
    ''' RecurringDuesForm.
    ''' </summary>
    Private Sub btnRecurringIncomes_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRecurringIncomes.ItemClick
        Using frm As New mngRecurringDues
            Dim str As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
                str = key.GetValue("RecurringDuesForm")
            End Using
            If str <> divClose And str <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = str.Substring(0, str.IndexOf(";"))
                frm.Height = str.Substring(str.IndexOf(";") + 1)
            End If
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' No saved size is read here; the form opens at its designed size and is disposed explicitly
    ''' once the dialog closes.
    ''' </summary>
    Private Sub btnEncouragementProfiles_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnEncouragementProfiles.ItemClick
        Dim frm As New mngEncouragementProfiles
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Restores the discounts dialog size from the value named DuesReturnWarn, in the same
    ''' width;height format, then disposes the form explicitly after it closes.
    ''' </summary>
    Private Sub btnDiscounts_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDiscounts.ItemClick
        Dim frm As New optDiscounts
        Dim str As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
            str = key.GetValue("DuesReturnWarn")
        End Using
        If str <> divClose And str <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = str.Substring(0, str.IndexOf(";"))
            frm.Height = str.Substring(str.IndexOf(";") + 1)
        End If
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Refreshes the unit sidebar whenever the unit selector changes. An id above zero enables the
    ''' unit actions and loads the dues total, owner, tenant and contact numbers; zero or less
    ''' disables them and leaves the labels untouched. Any exception is caught and shown in an error
    ''' box, so a failed lookup can leave some labels updated and others stale.
    ''' </summary>
    Private Sub UnitSelector1_EditValueChanged() Handles UnitSelector1.EditValueChanged
        Try
            If UnitSelector1.EditValue > 0 Then
                btnUnitDuesSideBar.Enabled = True
                btnDuesOfUnitSideBar.Enabled = True
                btnSodourGhabzVahedSideBar2.Enabled = True
                btnUnitChangeOwnerSideBar.Enabled = True
                btnUnitChangeTenantSideBar.Enabled = True
                btnUnitResidenceChangeSideBar.Enabled = True
                btnUnitChangeInfo.Enabled = True
                btnEkhtariehForUnit.Enabled = True
                Dim unitID As Integer = UnitSelector1.EditValue

                ' Total dues of the unit across every dues type. The format puts spaces between
                ' groups of # placeholders, and since every placeholder is #, a zero total prints
                ' no digits.
                lblUnitsDuesAmount.Text = Access.Dues.GetUnitDuesAmount(unitID, BaseDuesType.All, SQLConnString.ConnectionString).ToString("### ### ### ### ###")
                Dim phonesString As String = Access.Units.GetUnitById(unitID, SQLConnString.ConnectionString).Tel
                ' The unit's own phone comes first with its label; an empty Tel leaves the string
                ' empty so the next number is not preceded by a separator.
                If phonesString.Length > 0 Then phonesString = "تلفن واحد: " & phonesString
                ' GetOwner and GetTenant return a person-unit link id, with -1 meaning none;
                ' GetPersonID then turns that link into the person id used for the name and
                ' contact lookups.
                Dim ownerPersonUnitID As Integer = PersonUnit.GetOwner(unitID, SQLConnString.ConnectionString)
                ' The active-person count is read once here and appended to a single label further
                ' down.
                Dim persons As Integer = PersonUnit.ActivePersonCount(unitID, SQLConnString.ConnectionString)
                If ownerPersonUnitID > -1 Then
                    Dim owner As Integer = PersonUnit.GetPersonID(ownerPersonUnitID, SQLConnString.ConnectionString)
                    Dim p As Person
                    lblUnitsOwnerName.Text = Access.Persons.GetNameOf(owner, SQLConnString.ConnectionString)
                    p = Access.Persons.GetPerson(owner, SQLConnString.ConnectionString)
                    ' Only the first non-empty of Mobile1, Mobile2 and Phone is added for the
                    ' owner, under the owner label and after a comma when text precedes it.
                    ' Example: with empty Tel and Mobile1 and a set Mobile2, the string becomes
                    ' just the label and Mobile2, with no leading comma.
                    If p.Mobile1.Length > 0 Then
                        If phonesString.Length > 0 Then phonesString &= ", "
                        phonesString &= "موبایل مالک: " & p.Mobile1
                    ElseIf p.Mobile2.Length > 0 Then
                        If phonesString.Length > 0 Then phonesString &= ", "
                        phonesString &= "موبایل مالک: " & p.Mobile2
                    ElseIf p.Phone.Length > 0 Then
                        If phonesString.Length > 0 Then phonesString &= ", "
                        phonesString &= "موبایل مالک: " & p.Phone
                    End If
                Else
                    lblUnitsOwnerName.Text = "[مالک تعریف نشده]"
                End If

                Dim tenantPersonUnitID As Integer = PersonUnit.GetTenant(unitID, SQLConnString.ConnectionString)
                ' Mirrors the owner block with the resident label, appending after any unit or
                ' owner number already collected.
                If tenantPersonUnitID > -1 Then
                    Dim tenant As Integer = PersonUnit.GetPersonID(tenantPersonUnitID, SQLConnString.ConnectionString)
                    Dim p As Person
                    lblUnitsTenantName.Text = Access.Persons.GetNameOf(tenant, SQLConnString.ConnectionString)
                    p = Access.Persons.GetPerson(tenant, SQLConnString.ConnectionString)
                    If p.Mobile1.Length > 0 Then
                        If phonesString.Length > 0 Then phonesString &= ", "
                        phonesString &= "موبایل ساکن: " & p.Mobile1
                    ElseIf p.Mobile2.Length > 0 Then
                        If phonesString.Length > 0 Then phonesString &= ", "
                        phonesString &= "موبایل ساکن: " & p.Mobile2
                    ElseIf p.Phone.Length > 0 Then
                        If phonesString.Length > 0 Then phonesString &= ", "
                        phonesString &= "موبایل ساکن: " & p.Phone
                    End If
                Else
                    lblUnitsTenantName.Text = "[ساکن تعریف نشده]"
                End If
                ' The person count goes on the tenant label when a tenant exists, otherwise on the
                ' owner label; with neither, no count is shown. Example: a tenant and a count of 3
                ' give the tenant name followed by "  +  3 " and the others label.
                If tenantPersonUnitID > -1 Then
                    lblUnitsTenantName.Text &= "  +  " & persons & " " & "نفر دیگر"
                ElseIf ownerPersonUnitID > -1 Then
                    lblUnitsOwnerName.Text &= "  +  " & persons & " " & "نفر دیگر"
                End If

                ' The phone label receives the assembled text through compact, as the other
                ' summary labels do.
                compact(lblUnitsPhones, Sub() lblUnitsPhones.Text = phonesString)
            Else
                btnUnitDuesSideBar.Enabled = False
                btnDuesOfUnitSideBar.Enabled = False
                btnUnitResidenceChangeSideBar.Enabled = False
                btnEkhtariehForUnit.Enabled = False
                btnSodourGhabzVahedSideBar2.Enabled = False
                btnUnitChangeOwnerSideBar.Enabled = False
                btnUnitChangeTenantSideBar.Enabled = False
                btnUnitChangeInfo.Enabled = False
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(msg_err_Unexpected, msg_err, ex.Message), msg_err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub


    ''' <summary>
    ''' Refreshes the person sidebar when the person selector changes. An id above zero enables the
    ''' person actions and fills the phones, balance, locked amount, dues total and unit list;
    ''' exactly zero disables the actions. A negative value matches neither block, so every control
    ''' keeps its current state. Exceptions are not caught in this handler.
    ''' </summary>
    Private Sub PersonSelector1_EditValueChanged() Handles PersonSelector1.EditValueChanged
        If PersonSelector1.EditValue > 0 Then
            btnQuickSideBar.Enabled = True
            btnPersonDuesSideBar.Enabled = True
            btnMaliShakhsSideBar.Enabled = True
            btnSavabeghSideBar.Enabled = True
            btnPaymentReturn.Enabled = True
            btnSodourGhabzShakhs.Enabled = True
            btnEkhtarieh.Enabled = True
            btnSendOneSMS.Enabled = True
            MemoEditSMSText.Enabled = True


            ' All three numbers are joined with ", " in the order Mobile1, Mobile2, Phone,
            ' skipping empty ones; for example, Mobile1 and Phone set with Mobile2 empty gives
            ' "Mobile1, Phone".
            Dim p As Person = Persons.GetPerson(PersonSelector1.EditValue, SQLConnString.ConnectionString)
            Dim personPhones As String = ""
            If p.Mobile1.Length > 0 Then personPhones = p.Mobile1
            If p.Mobile2.Length > 0 Then
                If personPhones.Length > 0 Then personPhones &= ", "
                personPhones &= p.Mobile2
            End If
            If p.Phone.Length > 0 Then
                If personPhones.Length > 0 Then personPhones &= ", "
                personPhones &= p.Phone
            End If
            ' The numbers are appended to the label's existing text with &= rather than replacing
            ' it; the balance, lock and dues labels below are updated the same way.
            compact(lblPersonPhones, Sub() lblPersonPhones.Text &= personPhones)

            ' Sums Costs minus Payments over every row returned for this person. Rows with costs
            ' 500 and payments 200, and costs 100 and payments 300, total 300 - 200 = 100, which
            ' is shown; a total of zero or less is shown as "0".
            Dim personCredit As Double = 0
            Dim dt1 As DataTable = _
            CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), SQLConnString.ConnectionString, False, True, PersonSelector1.EditValue, "", "", 0, DivisionStatus.ALL)
            For Each dr1 As DataRow In dt1.Rows
                personCredit = personCredit + (Convert.ToDouble(dr1("Costs")) - Convert.ToDouble(dr1("Payments")))
            Next
            If personCredit > 0 Then
                compact(lblPersonCredit, Sub() lblPersonCredit.Text &= personCredit.ToString("###,### ### ###"))
            Else
                compact(lblPersonCredit, Sub() lblPersonCredit.Text &= "0")
            End If

            ' The layout item holding the locked-amount label is shown only when the locked amount
            ' is above zero and hidden otherwise.
            Dim personLockCredit As Double = CreditLockUnlock.GetLockedCreditAmountOf(PersonSelector1.EditValue, 0, CreditLockType.Person, SQLConnString.ConnectionString, "")
            If personLockCredit > 0 Then
                lciPersonLockCredit.Visibility = LayoutVisibility.Always
                compact(lblPersonLockCredit, Sub() lblPersonLockCredit.Text &= "(قفل جزئی: " & personLockCredit.ToString("###,### ### ###") & " ریال)")
            Else
                lciPersonLockCredit.Visibility = LayoutVisibility.Never
            End If

            ' Total dues of the person across every dues type, converted to Double before
            ' formatting.
            Dim personDuesAmount As Double = Convert.ToDouble(Access.Dues.GetPersonDuesAmount(PersonSelector1.EditValue, BaseDuesType.All, SQLConnString.ConnectionString, 0))
            compact(lblPersonDuesAmount, Sub() lblPersonDuesAmount.Text &= personDuesAmount.ToString("### ###,### ###"))


            'automatic unit select
            Dim personUnit As DataTable = Access.PersonUnit.GetUnitsOfPerson(PersonSelector1.EditValue, SQLConnString.ConnectionString, 0, False)
            ' The combo is cleared before refilling so units of a previously selected person do
            ' not remain. Each item shows PageNo/UnitNo, marks inactive units, and carries the
            ' PersonUnitID as its value.
            cmbPersonUnits.Properties.Items.Clear()
            For Each dr As DataRow In personUnit.Rows
                Dim ComboBoxItem As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                ComboBoxItem.Description = dr("PageNo") & "/" & dr("UnitNo")
                If dr("UnitStatus") = False Then
                    ComboBoxItem.Description &= " " & "(غیر فعال)"
                End If
                ComboBoxItem.Value = Convert.ToInt32(dr("PersonUnitID"))
                cmbPersonUnits.Properties.Items.Add(ComboBoxItem)
            Next

            ' With one unit it is selected and the picker hidden, since there is nothing to
            ' choose; with several, the first is selected and the picker shown. With none, the
            ' combo is cleared, the unit-dependent buttons are disabled and the receipt button
            ' gets the independent-receipt caption.
            If personUnit.Rows.Count = 1 Then
                cmbPersonUnits.SelectedIndex = 0
                lciSideBarPersonUnits.Visibility = LayoutVisibility.Never
                lciPersonAssets.Enabled = True
            ElseIf personUnit.Rows.Count > 1 Then
                cmbPersonUnits.SelectedIndex = 0
                lciSideBarPersonUnits.Visibility = LayoutVisibility.Always
                lciPersonAssets.Enabled = True
            Else
                cmbPersonUnits.EditValue = Nothing
                btnBargeTasvieh.Enabled = False
                btnSodourGhabzVahed.Text = "صدور قبض مستقل"
                btnSodourGhabzVahed.Enabled = False
                lciSideBarPersonUnits.Visibility = LayoutVisibility.Never
                lciPersonAssets.Enabled = False
            End If
        End If
        ' Reset path for an empty selection; the grid's focused-row handler is called with Nothing
        ' for both arguments, so that handler must cope with a null sender and null event args.
        If PersonSelector1.EditValue = 0 Then
            CostsAndPaymentsGridView_FocusedRowChanged(Nothing, Nothing)
            btnQuickSideBar.Enabled = False
            btnPersonDuesSideBar.Enabled = False
            btnMaliShakhsSideBar.Enabled = False
            btnSavabeghSideBar.Enabled = False
            btnPaymentReturn.Enabled = False
            btnSodourGhabzShakhs.Enabled = False
            btnEkhtarieh.Enabled = False
            btnSendOneSMS.Enabled = False
            MemoEditSMSText.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The popup is hidden before the modal dialog opens; dues are added only when the dialog
    ''' returns Yes, and the form is disposed in either case.
    ''' </summary>
    Private Sub btnAddDues_Click(sender As System.Object, e As System.EventArgs) Handles btnAddDues.Click
        Dim frm As New optDueAdd
        PopupControlContainer1.HidePopup()
        If frm.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            AddDues(True)
        End If
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Changing the group re-applies the dues filter.
    ''' </summary>
    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        FilterDues()
    End Sub

    ''' <summary>
    ''' Opens the dues dialog preset to the selected person, sharing the DuesForm size value with
    ''' the unit version. Afterwards AddDues(True) runs and the person handler is called directly to
    ''' refresh the sidebar, whether or not anything changed in the dialog.
    ''' </summary>
    Private Sub btnPersonDuesSideBar_Click(sender As System.Object, e As System.EventArgs) Handles btnPersonDuesSideBar.Click
        If PersonSelector1.EditValue > 0 Then
            Dim frm As New optDues
            Dim str As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
                str = key.GetValue("DuesForm")
            End Using
            If str <> divClose And str <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = str.Substring(0, str.IndexOf(";"))
                frm.Height = str.Substring(str.IndexOf(";") + 1)
            End If
            frm.preSelectedPerson = PersonSelector1.EditValue

            frm.ShowDialog()
            frm.Dispose()
            AddDues(True)
            PersonSelector1_EditValueChanged()
        End If
    End Sub

    ''' <summary>
    ''' Unit counterpart of the person dues action: presets the selected unit, then refreshes dues
    ''' and re-runs the unit handler once the dialog closes.
    ''' </summary>
    Private Sub btnDuesOfUnitSideBar_Click(sender As System.Object, e As System.EventArgs) Handles btnDuesOfUnitSideBar.Click
        If UnitSelector1.EditValue > 0 Then
            Dim frm As New optDues
            Dim str As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
                str = key.GetValue("DuesForm")
            End Using
            If str <> divClose And str <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = str.Substring(0, str.IndexOf(";"))
                frm.Height = str.Substring(str.IndexOf(";") + 1)
            End If
            frm.preSelectedUnit = UnitSelector1.EditValue

            frm.ShowDialog()
            frm.Dispose()
            AddDues(True)
            UnitSelector1_EditValueChanged()
        End If
    End Sub

    ''' <summary>
    ''' This action only shows the demo-version message.
    ''' </summary>
    Private Sub btnUnitResidenceChangeSideBar_Click(sender As System.Object, e As System.EventArgs) Handles btnUnitResidenceChangeSideBar.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    ''' <summary>
    ''' Unlike the dialogs above, a missing or divClose size value opens this report maximized
    ''' instead of at its designed state.
    ''' </summary>
    Private Sub btnDuesReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDuesReport.ItemClick
        Using frm As New rptDues
            Dim str As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
                str = key.GetValue("ReportDues")
            End Using
            If str <> divClose And str <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = str.Substring(0, str.IndexOf(";"))
                frm.Height = str.Substring(str.IndexOf(";") + 1)
            Else
                frm.WindowState = FormWindowState.Maximized
            End If

            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Opens the payment-return dialog preset with the person id, then refreshes dues and re-runs
    ''' the person handler, as the dues sidebar action does.
    ''' </summary>
    Private Sub btnPaymentReturn_Click(sender As System.Object, e As System.EventArgs) Handles btnPaymentReturn.Click
        If PersonSelector1.EditValue > 0 Then
            Dim personId As Integer = PersonSelector1.EditValue
            Dim frm As New optPaymentReturn
            frm.PreselectedPersonId = personId
            frm.ShowDialog()
            frm.Dispose()
            AddDues(True)
            PersonSelector1_EditValueChanged()
        End If
    End Sub

    ''' <summary>
    ''' Changing the dues type re-applies the dues filter.
    ''' </summary>
    Private Sub cmbDuesType_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbDuesType.SelectedIndexChanged
        FilterDues()
    End Sub

    ''' <summary>
    ''' Falls back to a maximized window when no size is saved, and calls FilterDues after closing
    ''' so the dues view reflects any loan changes.
    ''' </summary>
    Private Sub btnReceivedLaons_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReceivedLaons.ItemClick
        Dim frm As New optReceivedLoan
        Dim str As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
            str = key.GetValue("LoanReceivedForm")
        End Using
        If str <> divClose And str <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = str.Substring(0, str.IndexOf(";"))
            frm.Height = str.Substring(str.IndexOf(";") + 1)
        Else
            frm.WindowState = FormWindowState.Maximized
        End If
        frm.ShowDialog()
        frm.Dispose()
        FilterDues()
    End Sub

    ''' <summary>
    ''' Same pattern as the received-loans handler, under the LoanGrantedForm value.
    ''' </summary>
    Private Sub btnGrantedLoans_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnGrantedLoans.ItemClick
        Dim frm As New optGrantedLoan
        Dim str As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
            str = key.GetValue("LoanGrantedForm")
        End Using
        If str <> divClose And str <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = str.Substring(0, str.IndexOf(";"))
            frm.Height = str.Substring(str.IndexOf(";") + 1)
        Else
            frm.WindowState = FormWindowState.Maximized
        End If
        frm.ShowDialog()
        frm.Dispose()
        FilterDues()
    End Sub

    ''' <summary>
    ''' Log report with the same maximized fallback; no dues refresh is needed afterwards.
    ''' </summary>
    Private Sub btnLog_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLog.ItemClick
        Dim frm As New rptLogs
        Dim str As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
            str = key.GetValue("LogReport")
        End Using
        If str <> divClose And str <> "" Then
            frm.WindowState = FormWindowState.Normal
            frm.Width = str.Substring(0, str.IndexOf(";"))
            frm.Height = str.Substring(str.IndexOf(";") + 1)
        Else
            frm.WindowState = FormWindowState.Maximized
        End If
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Without a saved size, the yearly report keeps its designed window state.
    ''' </summary>
    Private Sub btnYearlyDuesReport_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnYearlyDuesReport.ItemClick
        Using frm As New rptYearlyDuesReport
            Dim str As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
                str = key.GetValue("ReportYearlyDuesReport")
            End Using
            If str <> divClose And str <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = str.Substring(0, str.IndexOf(";"))
                frm.Height = str.Substring(str.IndexOf(";") + 1)
            End If

            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Opens a fixed web address through the shell; if starting it directly throws, the same
    ''' address is passed to explorer.exe in the Windows directory.
    ''' </summary>
    Private Sub btnUltraViewer_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnUltraViewer.ItemClick
        Try
            System.Diagnostics.Process.Start("http://www.ultraviewer.net")
        Catch ex As Exception
            System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("Windir") & "\explorer.exe", "http://www.ultraviewer.net")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the dues report preset to unpaid dues. It reads the same ReportDues size value as the
    ''' ribbon report but has no maximized fallback, and errors are caught and shown in an error
    ''' box.
    ''' </summary>
    Private Sub btnViewNotPaidDues_Click(sender As System.Object, e As System.EventArgs) Handles btnViewNotPaidDues.Click
        Try
            Dim frm As New rptDues
            Dim str As String
            Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(My.MySettings.RegistryKey)
                str = key.GetValue("ReportDues")
            End Using
            If str <> divClose And str <> "" Then
                frm.WindowState = FormWindowState.Normal
                frm.Width = str.Substring(0, str.IndexOf(";"))
                frm.Height = str.Substring(str.IndexOf(";") + 1)
            End If
            frm.preSelectedMonth = ""
            Dim duesTypes As New List(Of Integer)
            ' The report receives the current dues type only when one above zero is selected;
            ' otherwise an empty type list is passed.
            If cmbDuesType.EditValue > 0 Then
                duesTypes.Add(CInt(cmbDuesType.EditValue))
            End If
            frm.preSelectedDuesTypes = duesTypes
            frm.preSelectedPaidStatus = PayStatus.NotPaid
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(msg_err_Unexpected, msg_err, ex.Message), msg_err, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' This action only shows the demo-version message.
    ''' </summary>
    Private Sub btnCheckNewVersion_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCheckNewVersion.ItemClick
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub


End Class
