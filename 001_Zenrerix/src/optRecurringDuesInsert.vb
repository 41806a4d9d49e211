' Builds and inserts dues from the recurring-dues rows listed for a chosen date, and can pay them
' straight away from each person's credit. The form's Load handler binds the grid's lookup
' editors, reads stored settings into the check boxes and combo, and fills the grid through
' loadPersons. Only then does it clear the loading flag, so the change handlers leave settings and
' the grid alone until setup is done. btnInsert_Click turns each grid row into a Due and inserts
' the whole list at once. When auto-pay is on, it then pays each inserted due from credit and
' records the person's remaining balance on that payment.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports DevExpress.XtraEditors

Public Class optRecurringDuesInsert
    ''' <summary>
    ''' The grid's data source, replaced on each loadPersons call. btnInsert_Click reads its
    ''' DuesKindId, Amount, PersonId, PersonUnitId, Comments and AdditionalTitle columns by name, so
    ''' those columns must exist in what RecurringDues.List returns.
    ''' </summary>
    Private recDuesList As New DataTable
    ''' <summary>
    ''' True until the Load handler finishes. It stops the handlers from writing settings back or
    ''' reloading the grid while Load itself sets the controls.
    ''' </summary>
    Private loading As Boolean = True
    ''' <summary>
    ''' Every person unit, loaded once in Load. The grid's display-text handler filters it by ID to
    ''' show a unit name instead of a bare PersonUnitId.
    ''' </summary>
    Private personUnitDetailView As New DataTable
    ''' <summary>
    ''' Scratch copy of the filtered rows, overwritten on every cell the display-text handler
    ''' formats.
    ''' </summary>
    Private tmpPersonUnitsList As DataTable

    Public Sub New()
        ' Note: The procedures below are required by the Windows Form Designer.
        InitializeComponent()
    End Sub


    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        ' Check dues count limit of the trial version
        If Access.Dues.GetCount(appConnection.ConnectionString) >= 50 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("محدوديت ثبت نسخه آزمایشی به 50 ركورد وجوه میباشد. برای استفاده نامحدود لطفا نسبت به تهیه نسخه اصلی برنامه اقدام نمایید." & vbNewLine & vbNewLine &
                                                               "", "اطلاعیه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' An empty grid stops here, before any database write.
        If recDuesList.Rows.Count = 0 Then
            XtraMessageBox.Show("برای ثبت اطلاعات ، حداقل یک ردیف از وجوه مکرر را وارد کنید.", "اطلاعیه", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Try
            Dim newDuesList As New List(Of Due)
            ' Each grid row becomes one Due. The group, insert date, paid amount of 0 and Shared
            ' flag are the same for all rows.
            For i = 0 To recDuesList.Rows.Count - 1
                Dim DuesKindId As Integer = CType(recDuesList.Rows(i).Item("DuesKindId"), Integer)
                Dim Amount As Double = CType(recDuesList.Rows(i).Item("Amount"), Double)
                Dim PersonId As Double = CType(recDuesList.Rows(i).Item("PersonId"), Double)

                Dim newDue As New Due
                newDue.GroupId = 1
                newDue.DuesDate = PersianDatePickerInsertDate.PersianText.Text
                newDue.DuesKindId = DuesKindId
                ' Convert.ToInt64 rounds halves to the nearest even number, so 1500.5 becomes 1500
                ' and 1501.5 becomes 1502.
                newDue.Amount = Convert.ToInt64(Amount)
                newDue.PaidAmount = 0
                newDue.PersonId = CInt(PersonId)
                ' A unit is set only for a positive PersonUnitId; a DBNull or 0 leaves both unit
                ' fields unset. If the looked-up unit has no UnitIdnew value, .Value throws and
                ' the Catch below reports it before anything has been inserted.
                If Not IsDBNull(recDuesList.Rows(i).Item("PersonUnitId")) AndAlso recDuesList.Rows(i).Item("PersonUnitId") > 0 Then
                    newDue.PersonUnitId = CType(recDuesList.Rows(i).Item("PersonUnitId"), Integer)
                    newDue.UnitIDNew = Access.PersonUnit.GetPersonUnitEntity(newDue.PersonUnitId, appConnection.ConnectionString).UnitIdnew.Value
                End If
                newDue.Shared = False
                If Not IsDBNull(recDuesList.Rows(i).Item("Comments")) Then
                    newDue.Comments = CType(recDuesList.Rows(i).Item("Comments"), String)
                End If
                ' When checked, the text box overrides every row's own AdditionalTitle.
                If chkUseThisText4AddTitle.Checked Then
                    newDue.AdditionalTitle = txtAddTitle.Text
                Else
                    If Not IsDBNull(recDuesList.Rows(i).Item("AdditionalTitle")) Then
                        newDue.AdditionalTitle = CType(recDuesList.Rows(i).Item("AdditionalTitle"), String)
                    End If
                End If
                ' Without the check box the deadline is never assigned here, and keeps whatever
                ' default a new Due has.
                If chkSpecDeadline.Checked Then
                    newDue.PaymentDeadline = PersianDatePickerSpecDeadline.PersianText.Text
                End If
                newDuesList.Add(newDue)
            Next
            ' Insert dues
            Dim newUntreatedDuesList As List(Of Due) = Access.Dues.InsertMultiDueEntity(newDuesList, CurrentUser, appConnection.ConnectionString)

            ' Do pay action if autopay checked
            Dim UntreatedDuesListPayedCount As Integer = 0
            ' Auto-pay walks the list returned by the insert rather than newDuesList, because it
            ' needs each inserted due's Id.
            If chkAutoPay.Checked Then
                For Each iItem As Due In newUntreatedDuesList
                    Dim payer As Person = Access.Persons.GetPerson(iItem.PersonId, appConnection.ConnectionString)

                    ' Spendable credit is the credit minus the locked amount, floored at 0. For
                    ' example, credit 800 with 300 locked gives 500, and credit 200 with 300
                    ' locked gives 0.
                    Dim lockedAmount As Double = Access.CreditLockUnlock.GetLockedCreditAmountOf(payer.Id, -1, CreditLockType.Dues, appConnection.ConnectionString, "")
                    Dim canPayAmount As Double = payer.Credit - lockedAmount
                    If canPayAmount < 0 Then canPayAmount = 0

                    If (cmbAutoPayCondition.SelectedIndex = 0 And canPayAmount >= iItem.Amount) Or (cmbAutoPayCondition.SelectedIndex = 1 And canPayAmount > 0) Then

                        Dim selDueList As New List(Of Due)

                        ' A bare Due carrying just the Id, the type and the amount to apply is
                        ' enough for the payment to identify the due being paid.
                        Dim selDue As New Due
                        selDue.Id = iItem.Id
                        selDue.A_DuesType = BaseDuesType.Due
                        selDue.PaidAmount = System.Math.Min(Convert.ToDouble(iItem.Amount), canPayAmount)
                        selDueList.Add(selDue)

                        ' Pay.Amount stays 0; the only amount set on this payment is the
                        ' PaidAmount of the single due in AllDues.
                        Dim Pay As New Payments
                        Pay.Amount = 0
                        Pay.Comments = "به طور خودکار هنگام پرداخت با اعتبار همزمان با ثبت اولیه وجوه توسط سامانه پرداخت شد."
                        Pay.Date = PersianTools.GetPersianDate(Now)
                        Pay.PersonID = payer.Id
                        Pay.AllDues = selDueList
                        ' The returned id is kept as a string and converted back with CInt when
                        ' the remaining balance is stored.
                        Dim newPayId As String = CStr(Pay.Pay(CurrentUser, appConnection.ConnectionString))

                        ' Set Payment remaining amount
                        Dim allPersonDues As List(Of Due) = Access.Dues.GetPersonDues(Pay.PersonID, appConnection.ConnectionString, iItem.PersonUnitId, False, False, False, False, True)
                        ' This runs after Pay, so the sum of A_RemainingAmount over the person's
                        ' dues for this unit already includes this payment. The total is then
                        ' saved on the new payment.
                        Dim allPersonDuesRemaingAmount As Double = 0
                        For di = 0 To allPersonDues.Count - 1
                            allPersonDuesRemaingAmount = allPersonDuesRemaingAmount + allPersonDues(di).A_RemainingAmount
                        Next
                        Pay.SetRemainingDuesAmountOfPayment(CInt(newPayId), allPersonDuesRemaingAmount, CurrentUser, appConnection.ConnectionString)

                        ' Counts only the dues actually paid; dues skipped by the condition are
                        ' not counted.
                        UntreatedDuesListPayedCount += 1
                    End If
                Next
            End If

            ' Output result
            If UntreatedDuesListPayedCount > 0 Then
                ' The wording follows the chosen pay condition. A count of zero falls through to
                ' the plain success message.
                If cmbAutoPayCondition.SelectedIndex = 0 Then
                    XtraMessageBox.Show($"{UntreatedDuesListPayedCount} پرداخت به صورت خودکار با اعتبار تعیین و ثبت شد.", "اطلاعیه", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Else
                    XtraMessageBox.Show($" {UntreatedDuesListPayedCount} پرداخت با پرداخت بخشی اعتبار تعیین شد." & vbNewLine & vbNewLine &
                                                       "آیا مایل به تنظیم پرداخت‌های دیگر هستید؟", "اطلاعیه", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                XtraMessageBox.Show("درخواست شما با موفقیت انجام شد.", "اطلاعیه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' A DialogResult of Yes tells the caller that dues were inserted. It is only reached
            ' when no exception occurred.
            Me.DialogResult = System.Windows.Forms.DialogResult.Yes
            Me.Close()

        Catch ex As Exception
            ' Any exception lands here and the form stays open. If auto-pay fails, the dues
            ' inserted earlier, and any payments already made, remain in the database.
            XtraMessageBox.Show(String.Format(PublicMessageTemplates.MSG004_UnClassified, PublicMessageTemplates.MSG004_UnClassified_Error01, ex.Message),
                                PublicMessageTemplates.MSG004_UnClassified_Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the rows for the given date and replaces the grid's source, so any unsaved edits in
    ''' the grid are dropped.
    ''' </summary>
    Private Sub loadPersons(ByVal strDate As String)
        Try
            recDuesList = RecurringDues.List(strDate, appConnection.ConnectionString)
            GridControl1.DataSource = recDuesList
            GridView1.BestFitColumns()
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(PublicMessageTemplates.MSG004_UnClassified, PublicMessageTemplates.MSG004_UnClassified_Error01, ex.Message),
                                PublicMessageTemplates.MSG004_UnClassified_Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub PersianDatePickerInsertDate_DateChanged(ByVal sender As Object, e As EventArgs) Handles _
        PersianDatePickerInsertDate.DateChanged
        ' Skipped during Load, which calls loadPersons itself once setup is complete.
        If loading Then Exit Sub
        loadPersons(PersianDatePickerInsertDate.PersianText.Text)
    End Sub

    Private Sub GridView1_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles GridView1.CustomColumnDisplayText
        ' A DBNull or 0 shows the placeholder text. Other values are looked up by ID, and if no
        ' unit matches, the cell keeps its default text.
        If e.Column.FieldName = "PersonUnitId" Then
            If IsDBNull(e.Value) Then
                e.DisplayText = "انتخاب ----"
            ElseIf e.Value = 0 Then
                e.DisplayText = "انتخاب ----"
            Else

                ' The filter is set on the shared DefaultView each time, and ToTable copies the
                ' matching rows into tmpPersonUnitsList.
                personUnitDetailView.DefaultView.RowFilter = "ID=" & e.Value
                tmpPersonUnitsList = personUnitDetailView.DefaultView.ToTable
                If tmpPersonUnitsList.Rows.Count > 0 Then
                    e.DisplayText = tmpPersonUnitsList.Rows(0).Item("UnitName") & "-رقم کلی-" & tmpPersonUnitsList.Rows(0).Item("UnitIdNew")
                End If
            End If
        End If
    End Sub

    Private Sub optRecurringDuesInsert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set column visibility
        If GetAppSettingValue("EnableDuesTable", "بله") = "خیر" Then
            GridView1.OptionsView.ShowAutoFilterRow = True
        Else
            GridView1.OptionsView.ShowAutoFilterRow = False
        End If

        ' Get ComboBoxes Data
        Dim duesKindsFullView As DataTable = DuesKinds.GetDuesKindsAsDataTable(BaseDuesType.All, True, False, appConnection.ConnectionString, "", "")
        RepositoryItemSearchLookUpEditInc.DataSource = duesKindsFullView

        ' Loaded before the grid is filled, so the display-text handler has units to match
        ' against.
        personUnitDetailView = PersonUnit.GetPersonUnits(OwnerStatus.All, ActiveStatus.All, appConnection.ConnectionString, 0)
        ' InfrastructurePersonList is shared beyond this form and is fetched only when it is still
        ' Nothing; otherwise the existing list is reused.
        If IsNothing(InfrastructurePersonList) Then
            InfrastructurePersonList = PersonUnit.GetPersonsWithUnits(False, "", appConnection.ConnectionString, 0, 0, 0, False, PersonType.All, True, PersonType.All, True, False, 0, False)
        End If
        RepositoryItemSearchLookUpEditPersons.DataSource = InfrastructurePersonList

        ' Load AutoPay Settings
        Dim strValue As String = GetAppSettingValue("AutoPayWithCreditWhileImportingUntreatedDues", "خیر")
        ' Setting Checked here fires chkAutoPay_CheckedChanged. Because loading is still True,
        ' nothing is written back, but the condition control's enabled state is still updated.
        If strValue = "بله" Then chkAutoPay.Checked = True Else chkAutoPay.Checked = False

        strValue = GetAppSettingValue("AutoPayWithCreditWhileImporting_PayCondition", "به‌صورت کامل در صورت داشتن اعتبار کافی")
        ' Any stored value other than the first text selects index 1.
        If strValue = "به‌صورت کامل در صورت داشتن اعتبار کافی" Then cmbAutoPayCondition.SelectedIndex = 0 Else cmbAutoPayCondition.SelectedIndex = 1

        'Load SendSMS Settings
        strValue = GetAppSettingValue("SendSMSNotifAsDefaultForPayment", "خیر")
        If strValue = "بله" Then tsSendSMS.IsOn = True Else tsSendSMS.IsOn = False

        ' Load dues list
        loadPersons(PersianDatePickerInsertDate.PersianText.Text)
        ' From here on, changes to the date, check boxes, combo and toggle are saved or reload the
        ' grid.
        loading = False
    End Sub

    Private Sub optRecurringDuesInsert_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Saves either the maximized marker or "WidthxHeight" under this form's name.
        ' btnManage_Click reads the same format for mngRecurringDues.
        Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Zenrerix")
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue("optRecurringDuesInsert", "IsMaximized")
            Else
                regKey.SetValue("optRecurringDuesInsert", $"{Me.Width}x{Me.Height}")
            End If
        End Using
    End Sub

    ''' <summary>
    ''' A user change saves the setting and refreshes the appSettings cache. The condition control's
    ''' enabled state follows the box in both cases.
    ''' </summary>
    Private Sub chkAutoPay_CheckedChanged(sender As Object, e As EventArgs) Handles chkAutoPay.CheckedChanged
        If Not loading Then
            If chkAutoPay.Checked Then
                Access.Settings.SetSettingValue("AutoPayWithCreditWhileImportingUntreatedDues", "بله", CurrentUser, appConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue("AutoPayWithCreditWhileImportingUntreatedDues", "خیر", CurrentUser, appConnection.ConnectionString)
            End If
            appSettings = Access.Settings.GetAllSettingValues(appConnection.ConnectionString)
        End If
        lciAutoPayCondition.Enabled = chkAutoPay.Checked
    End Sub

    Private Sub chkSpecDeadline_CheckedChanged(sender As Object, e As EventArgs) Handles chkSpecDeadline.CheckedChanged
        ' specified payment deadline
        lciSpecDeadlineDate.Enabled = chkSpecDeadline.Checked
    End Sub

    Private Sub btnManage_Click(sender As Object, e As EventArgs) Handles btnManage.Click
        ' Manage and configure recurring dues list
        Try
            Dim frmADD As New mngRecurringDues
            Dim tmpStrSize As String
            Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Zenrerix")
                tmpStrSize = CStr(regKey.GetValue("mngRecurringDues"))
            End Using
            ' A missing registry value becomes "" through CStr and leaves the designer size in
            ' place. "1024x768" gives a width of 1024 and a height of 768.
            If tmpStrSize <> "IsMaximized" And tmpStrSize <> "" Then
                frmADD.WindowState = FormWindowState.Normal
                frmADD.Width = CType(tmpStrSize.Substring(0, tmpStrSize.IndexOf("x")), Integer)
                frmADD.Height = CType(tmpStrSize.Substring(tmpStrSize.IndexOf("x") + 1), Integer)
            End If
            frmADD.ShowDialog()
            ' Disposed after the modal dialog closes. The grid is then reloaded, because the
            ' manage form may have changed the recurring rows.
            frmADD.Dispose()

            ' Reload PayInsert list
            loadPersons(PersianDatePickerInsertDate.PersianText.Text)
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(PublicMessageTemplates.MSG004_UnClassified, PublicMessageTemplates.MSG004_UnClassified_Error01, ex.Message),
                                PublicMessageTemplates.MSG004_UnClassified_Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the text that the Load handler compares against when it picks index 0 or 1.
    ''' </summary>
    Private Sub cmbAutoPayCondition_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAutoPayCondition.SelectedIndexChanged
        If loading Then Exit Sub
        If cmbAutoPayCondition.SelectedIndex = 0 Then
            Access.Settings.SetSettingValue("AutoPayWithCreditWhileImporting_PayCondition", "به‌صورت کامل در صورت داشتن اعتبار کافی", CurrentUser, appConnection.ConnectionString)
        Else
            Access.Settings.SetSettingValue("AutoPayWithCreditWhileImporting_PayCondition", "تا در حد امکان از اعتبار", CurrentUser, appConnection.ConnectionString)
        End If
        appSettings = Access.Settings.GetAllSettingValues(appConnection.ConnectionString)
    End Sub

    ''' <summary>
    ''' The setting is saved only on user toggles, but the label always follows the switch,
    ''' including the toggle set during Load.
    ''' </summary>
    Private Sub tsSendSMS_Toggled(sender As Object, e As EventArgs) Handles tsSendSMS.Toggled
        If Not loading Then
            If tsSendSMS.IsOn Then
                Access.Settings.SetSettingValue("SendSMSNotifAsDefaultForPayment", "بله", CurrentUser, appConnection.ConnectionString)
            Else
                Access.Settings.SetSettingValue("SendSMSNotifAsDefaultForPayment", "خیر", CurrentUser, appConnection.ConnectionString)
            End If
            appSettings = Access.Settings.GetAllSettingValues(appConnection.ConnectionString)
        End If
        If tsSendSMS.IsOn Then
            lblSMSWillBeSent.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lblSMSWillBeSent.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' With shared text on, the per-row title column is hidden, because btnInsert_Click ignores it;
    ''' turning it off shows the column again at position 1.
    ''' </summary>
    Private Sub chkUseThisText4AddTitle_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseThisText4AddTitle.CheckedChanged
        If chkUseThisText4AddTitle.Checked Then
            colAdditionalTitle.Visible = False
            lciAddTitleText.Enabled = True
        Else
            colAdditionalTitle.Visible = True
            colAdditionalTitle.VisibleIndex = 1
            lciAddTitleText.Enabled = False
        End If
    End Sub
End Class
