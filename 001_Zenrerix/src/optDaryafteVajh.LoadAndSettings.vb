' Backs a payment-receiving form: on load it reads stored options into toggle switches, fills the
' group, account and payer lists, and then either queues selection of a preselected person or
' loads an existing received-money record with most of its fields locked. The isloading flag is
' raised while toggles are being set, and every Toggled handler checks it, so switches set from
' stored values are not written back to the database. Each toggle handler writes its value for the
' current user, then reloads OptionSetting.dtAllSettings so later GetSettingValue calls see the
' change. Choosing a payer drives the dues tree, the permission-gated header buttons and the
' credit-lock message.
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraLayout
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Zenrerix.DALAccess.HelperClasses
Imports Zenrerix.DALAccess.FactoryClasses
Imports DevExpress.XtraTreeList.Nodes
Imports Persia
Imports DevExpress.XtraGrid.Views.Grid
Imports Zenrerix.DALAccess

Partial Public Class optDaryafteVajh
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Methods"

    ''' <summary>
    ''' Order matters here: pay-kind values from RememberLastPayKind are applied before
    ''' DeletePayment, so DeletePayment "1" overrides them with index 3. The flag is lowered only
    ''' after LoadPayers(False) has run. The received-money fields are filled only once the toggles
    ''' and lists are ready.
    ''' </summary>
    Private Sub optDaryafteVajh_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both permission flags are only ever set to True here; a role without the action leaves
        ' the flag at whatever value it held before Load.
        If Zenrerix.Core.Access.Security.GetAccess(A.k.UserRole, ManagmentActions.Halts_Delete, OptionSetting.DBConnection.ConnectionString) Then canDeleteDues = True

        If Zenrerix.Core.Access.Security.GetAccess(A.k.UserRole, ManagmentActions.Edit_Own_Halts, OptionSetting.DBConnection.ConnectionString) Then canUpdateDues = True

        ' The stored CalcMethods.RoundType value is converted to a Byte. Only 4 keeps the
        ' auto-penalty switch visible; any other value hides its layout item and leaves the switch
        ' at its designed state. This block runs before isloading is raised.
        penaltyKind = Convert.ToByte(OptionSetting.GetSettingValue(CalcMethods.RoundType, CommonSettingValues.defaultValue))
        If penaltyKind <> 4 Then
            lciCalcPenaltyAuto.Visibility = Utils.LayoutVisibility.Never
        Else
            Select Case OptionSetting.GetSettingValue(SettingBank.CalcPenaltyAuto, CommonSettingValues.unsetValue)
                Case "1"
                    tsCalcPenaltyAuto.IsOn = True
                Case Else
                    tsCalcPenaltyAuto.IsOn = False
            End Select
        End If

        'ignore toggle change event when setting settings because the settings will reload twice and cause error
        isloading = True
        ' Each block below maps the stored text "1" to on and every other value to off. AutoCalc,
        ' PrintReceivedMoneyResid and ReselectPayer pass setValue as the second argument, while
        ' the rest pass unsetValue.
        Select Case OptionSetting.GetSettingValue(SettingBank.AutoCalc, CommonSettingValues.setValue)
            Case "1"
                tsAutoCalc.IsOn = True
            Case Else
                tsAutoCalc.IsOn = False
        End Select

        Select Case OptionSetting.GetSettingValue(SettingBank.CanChangeDuesTypeSelection, CommonSettingValues.unsetValue)
            Case "1"
                tsCanChangeDuesTypeSelection.IsOn = True
            Case Else
                tsCanChangeDuesTypeSelection.IsOn = False
        End Select

        Select Case OptionSetting.GetSettingValue(SettingBank.PrintReceivedMoneyResid, CommonSettingValues.setValue)
            Case "1"
                tsPrintResid.IsOn = True
            Case Else
                tsPrintResid.IsOn = False
        End Select

        Select Case OptionSetting.GetSettingValue(SettingBank.PrintPenaltiesAsOneRecord, CommonSettingValues.unsetValue)
            Case "1"
                tsPrintPenaltiesAsOneRecord.IsOn = True
            Case Else
                tsPrintPenaltiesAsOneRecord.IsOn = False
        End Select


        Select Case OptionSetting.GetSettingValue(SettingBank.ShowOwnerDuesForTenant, CommonSettingValues.unsetValue)
            Case "1"
                tsShowOwnerDuesForTenant.IsOn = True
            Case Else
                tsShowOwnerDuesForTenant.IsOn = False
        End Select
        Select Case OptionSetting.GetSettingValue(SettingBank.ShowTenantDuesForOwner, CommonSettingValues.unsetValue)
            Case "1"
                tsShowTenantDuesForOwner.IsOn = True
            Case Else
                tsShowTenantDuesForOwner.IsOn = False
        End Select
        Select Case OptionSetting.GetSettingValue(SettingBank.ShowOldResidentsDues, CommonSettingValues.unsetValue)
            Case "1"
                tsShowOldResidnetsDues.IsOn = True
            Case Else
                tsShowOldResidnetsDues.IsOn = False
        End Select
        Select Case OptionSetting.GetSettingValue(SettingBank.SendSMS, CommonSettingValues.unsetValue)
            Case "1"
                tsSendSMS.IsOn = True
            Case Else
                tsSendSMS.IsOn = False
        End Select

        Select Case OptionSetting.GetSettingValue(SettingBank.ReselectPayer, CommonSettingValues.setValue)
            Case "1"
                tsReselectPayer.IsOn = True
            Case Else
                tsReselectPayer.IsOn = False
        End Select

        Select Case OptionSetting.GetSettingValue(SettingBank.OnlyPersonsWithUnits, CommonSettingValues.unsetValue)
            Case "1"
                tsOnlyWithUnits.IsOn = True
            Case Else
                tsOnlyWithUnits.IsOn = False
        End Select

        Select Case OptionSetting.GetSettingValue(SettingBank.OnlyWriteResidents, CommonSettingValues.unsetValue)
            Case "1"
                tsOnlyResidents.IsOn = True
            Case Else
                tsOnlyResidents.IsOn = False
        End Select

        Select Case OptionSetting.GetSettingValue(SettingBank.WithHistory, CommonSettingValues.unsetValue)
            Case "1"
                tsWithHistory.IsOn = True
            Case Else
                tsWithHistory.IsOn = False
        End Select

        Select Case OptionSetting.GetSettingValue(SettingBank.ShowDocumentsAfterPayment, CommonSettingValues.unsetValue)
            Case "1"
                tsShowDocumentsAfterPayment.IsOn = True
            Case Else
                tsShowDocumentsAfterPayment.IsOn = False
        End Select

        ' When remembering is on, the stored LastPayKind text is used directly as the radio group
        ' index, for example "2" selects the third option. When it is off, the form falls back to
        ' index 1.
        Select Case OptionSetting.GetSettingValue(SettingBank.RememberLastPayKind, CommonSettingValues.unsetValue)
            Case "1"
                tsRememberLastPayKind.IsOn = True
                rdrgrpPayKind.SelectedIndex = CInt(OptionSetting.GetSettingValue(SettingBank.LastPayKind, CommonSettingValues.defaultValue))
            Case Else
                tsRememberLastPayKind.IsOn = False
                rdrgrpPayKind.SelectedIndex = 1
        End Select

        ' With additional fields off, the bank-account and unit-code columns of the person
        ' selector are hidden here. With them on, the columns keep their designed visibility.
        Select Case OptionSetting.GetSettingValue(SettingBank.ShowAdditionalFields, CommonSettingValues.unsetValue)
            Case "1"
                'show
                tsShowAdditionalFields.IsOn = True
            Case Else
                'gone
                tsShowAdditionalFields.IsOn = False
                PersonSelector1.ShowBankAccountColumn = False
                PersonSelector1.ShowUnitCodeColumn = False
        End Select

        ' With OnlyOldCredit set, only the credit caption changes here; the lock check itself runs
        ' when a payer is chosen.
        If OptionSetting.GetSettingValue(SettingBank.OnlyOldCredit, CommonSettingValues.unsetValue) = "1" Then
            lciOldCredit.Text = CommonFunctions.ExtractRes(ResourceTexts.CreditForCurrentYear)
        End If

        ' Any value other than "1" leaves the payment controls as they are, so there is no Case
        ' Else.
        Select Case OptionSetting.GetSettingValue(SettingBank.DeletePayment, CommonSettingValues.unsetValue)
            Case "1"
                lciPay.Visibility = Utils.LayoutVisibility.Never
                rdrgrpPayKind.SelectedIndex = 3
                lciPayKind.Enabled = False

        End Select

        ' Every group returned for argument 0 becomes an image-combo item whose stored value is
        ' the group Id and whose shown text is the group Name.
        Dim groups As List(Of Zenrerix.Core.Access.Group) = Zenrerix.Core.Access.Groups.GetGroups(OptionSetting.DBConnection.ConnectionString, 0)
        Dim item As ImageComboBoxItem
        For i As Integer = 0 To groups.Count - 1
            item = New ImageComboBoxItem With {.Description = groups(i).Name, .Value = groups(i).Id}
            RepositoryItemImageComboBoxGroup.Items.Add(item)
        Next

        ' With zero groups or more than one group, the column stays as designed; only exactly one
        ' group hides it.
        If groups.Count = 1 Then
            trlscolGroup.Visible = False 'we have just one group, so no need to show group column
        End If

        ' The item list is cleared before refilling, so running this load logic again does not
        ' duplicate the accounts.
        cmbAccounts.Properties.Items.Clear()

        Dim accs As List(Of Zenrerix.Core.Access.Account) = Zenrerix.Core.Access.Accounts.GetAccounts(OptionSetting.DBConnection.ConnectionString, True)
        For i As Integer = 0 To accs.Count - 1
            item = New ImageComboBoxItem With {.Description = accs(i).Name, .Value = accs(i).Id}
            cmbAccounts.Properties.Items.Add(item)
        Next

        ' LoadPayers runs with isloading still True and with False as its argument, whereas the
        ' toggle handlers later call it with True.
        LoadPayers(False)

        isloading = False

        ' A preselected person takes priority; the record-edit path runs only when no person was
        ' preselected and the record id is positive.
        If preselectedPersonID > 0 Then 'when a person was choosen on persons form, select him/her on this form
            TimerPreSelect.Enabled = True
        ElseIf unknownrecmoneyidtochange > 0 Then
            'Load currect information into controls to change
            txtOldCredit.EditValue = 0

            ' Amount, date, account, pay kind and reference are shown and their layout items
            ' disabled, so only the comment and payer remain editable. The account is set only
            ' when AccountId is positive, otherwise the combo stays empty.
            Dim unkrecmo As RecMoneyEntity = Zenrerix.Core.Access.ReceivedMoneys.GetReceivedMoneyEntity(unknownrecmoneyidtochange, OptionSetting.DBConnection.ConnectionString)

            'Load previous recorded money information
            CalcEditMoney.EditValue = unkrecmo.Amount
            lciCalcEditMoney.Enabled = False

            PersianDatePickerRecDate.PersianText.Text = unkrecmo.RecDate
            lciRecDate.Enabled = False

            If unkrecmo.AccountId > 0 Then cmbAccounts.EditValue = unkrecmo.AccountId
            lciAccounts.Enabled = False

            ' Enum.Parse accepts either a PayMethods member name or its numeric text from the
            ' stored PayKind. The parsed member is then converted to its Byte value for the radio
            ' group.
            rdrgrpPayKind.EditValue = Convert.ToByte(CType([Enum].Parse(GetType(PayMethods), unkrecmo.PayKind), PayMethods))
            lciPayKind.Enabled = False

            lcgCheque.Visibility = Utils.LayoutVisibility.Never

            txtRefNo.Text = unkrecmo.ReferenceId
            lciRefNo.Enabled = False

            MemoExEditComment.Text = unkrecmo.Comment

            ' This is done last because setting the payer raises EditValueChanged. There, with no
            ' preselected person and a positive record id, lciCalcEditMoney.Enabled evaluates to
            ' False, so the amount stays locked.
            PersonSelector1.EditValue = unkrecmo.PayerId
        End If
    End Sub

    ''' <summary>
    ''' Builds the shown text of a unit lookup. The id stored under SettingBank.NoUnitId shows
    ''' UnitDisplayTexts.NoUnit. Any other key is looked up in the popup view, and the result is
    ''' left unchanged when the key does not resolve to a data row.
    ''' </summary>
    Private Sub SearchLookUpEdit_CustomDisplayText(sender As Object, e As CustomDisplayTextEventArgs)
        Dim edit As SearchLookUpEdit = TryCast(sender, SearchLookUpEdit)
        If edit.EditValue = Convert.ToInt32(OptionSetting.GetSettingValue(SettingBank.NoUnitId, "")) Then
            e.DisplayText = UnitDisplayTexts.NoUnit
        Else
            ' GetIndexByKeyValue finds the data-source index of the current key, and GetRowHandle
            ' turns it into a view row handle so IsDataRow can reject group or missing rows.
            Dim index As Integer = edit.Properties.View.GetRowHandle(edit.Properties.GetIndexByKeyValue(edit.EditValue))
            If edit.Properties.View.IsDataRow(index) Then
                Dim row As DataRow = edit.Properties.View.GetDataRow(index)
                Dim details As String = ""
                ' A DBNull cell passes the IsNothing test, but its ToString is empty, so the
                ' length check still skips it.
                If Not IsNothing(row(UnitDisplayTexts.FirstDetailColumn)) Then If row(UnitDisplayTexts.FirstDetailColumn).ToString.Length > 0 Then details = UnitDisplayTexts.FirstDetailPrefix & row(UnitDisplayTexts.FirstDetailColumn)
                ' Traced: first detail only gives FirstDetailPrefix+value+DetailsClose. Second
                ' only gives DetailsOpen+SecondDetailPrefix+value+DetailsClose. Both give
                ' FirstDetailPrefix+first+DetailsSeparator+SecondDetailPrefix+second+DetailsClose.
                If Not IsNothing(row(UnitDisplayTexts.SecondDetailColumn)) Then
                    If row(UnitDisplayTexts.SecondDetailColumn).ToString.Length > 0 Then
                        If details.Length = 0 Then
                            details &= UnitDisplayTexts.DetailsOpen
                        Else
                            details &= UnitDisplayTexts.DetailsSeparator
                        End If
                        details = details & (UnitDisplayTexts.SecondDetailPrefix & row(UnitDisplayTexts.SecondDetailColumn))
                    End If
                End If
                ' The close marker is added only when at least one detail was written, so a row
                ' with neither detail shows just the title in DisplayFormat.
                If details.Length > 0 Then details &= UnitDisplayTexts.DetailsClose
                e.DisplayText = String.Format(UnitDisplayTexts.DisplayFormat, row(UnitDisplayTexts.TitleColumn), details)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Also called directly after the history report closes, to refresh everything for the same
    ''' payer. EditValue 0 means no payer, so the credit, owner and amount controls are reset
    ''' through InvokeSafe, and the units, dues tree, both dues header buttons and the history group
    ''' are cleared or disabled.
    ''' </summary>
    Private Sub PersonSelector1_EditValueChanged() Handles PersonSelector1.EditValueChanged
        If PersonSelector1.EditValue = 0 Then
            OptionSetting.InvokeSafe(txtOldCredit, AddressOf ClearOldCredit)
            OptionSetting.InvokeSafe(txtAccountOwner, AddressOf ClearAccountOwner)
            OptionSetting.InvokeSafe(CalcEditMoney, AddressOf ResetPayValue)
            SearchLookUpEditUnits.Properties.DataSource = Nothing
            trlsDues.ClearNodes()
            lcgDues.CustomHeaderButtons(0).Properties.Enabled = False
            lcgDues.CustomHeaderButtons(1).Properties.Enabled = False
            btnSavabegh.Text = CommonFunctions.ExtractRes(ResourceTexts.PaymentHistory)
            lcgSavabegh.Enabled = False
        Else
            ' The amount editor is locked only when an existing received-money record is being
            ' changed and no person was preselected.
            lciCalcEditMoney.Enabled = (unknownrecmoneyidtochange <= 0 OrElse preselectedPersonID > 0)
            prFillPerson(PersonSelector1.EditValue)
            ' Header button 0 follows canUpdateDues and button 1 follows canDeleteDues. Both flags
            ' are set during Load, so this must run after Load.
            lcgDues.CustomHeaderButtons(0).Properties.Enabled = canUpdateDues
            lcgDues.CustomHeaderButtons(1).Properties.Enabled = canDeleteDues
            ' When automatic penalty is on, a payer change clicks btnPenalty as if by hand, which
            ' shows the demo-version message.
            If tsCalcPenaltyAuto.IsOn Then btnPenalty.PerformClick()
            ' Only when OnlyOldCredit is "1" and ShouldLockCredit returns True for this payer does
            ' a beak flyout anchored to the person selector show the credit-locked text.
            If OptionSetting.GetSettingValue(SettingBank.OnlyOldCredit, CommonSettingValues.unsetValue) = "1" Then
                If Zenrerix.Core.Access.CreditLockUnlock.ShouldLockCredit(PersonSelector1.EditValue, OptionSetting.DBConnection.ConnectionString) Then
                    lblMessage.Text = CommonFunctions.ExtractRes(ResourceTexts.CreditLocked)
                    FlyoutPanel1.OwnerControl = PersonSelector1
                    FlyoutPanel1.ShowBeakForm()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The cost group appears only when the chosen account equals the stored CostAccountId, with
    ''' CostAccountIdDefault as the fallback. For example, a stored 5 and a chosen account 5 show
    ''' it, and any other account hides it. Its selectors and project list are reloaded every time
    ''' it is shown.
    ''' </summary>
    Private Sub cmbAccounts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAccounts.SelectedIndexChanged
        If cmbAccounts.EditValue = Convert.ToInt32(OptionSetting.GetSettingValue(SettingBank.CostAccountId, SettingBank.CostAccountIdDefault)) Then
            lcgCost.Visibility = Utils.LayoutVisibility.Always
            GroupSelector1.LoadData(False, False, 0, False)
            ContractorSelector1.LoadData()
            Dim dt As DataTable = Zenrerix.Core.Access.Projects.LoadProjects(OptionSetting.DBConnection.ConnectionString)
            SearchLookUpEditProject.Properties.DataSource = dt
            CostKindSelector1.LoadData(ExpenseType.Expense)
            ' The cost amount and date start as copies of the received amount and date, so these
            ' must be filled before the account is chosen for the copy to carry values.
            CalcEditCostValue.EditValue = CalcEditMoney.EditValue
            PersianDatePickerCostDate.PersianText.Text = PersianDatePickerRecDate.PersianText.Text
        Else
            lcgCost.Visibility = Utils.LayoutVisibility.Never
        End If
    End Sub

    ''' <summary>
    ''' Only the Up-kind button opens the add-project dialog. The project list is reloaded before
    ''' the new ProjectId is assigned, so the new key exists in the data source when it is selected.
    ''' A cancelled dialog leaves the list untouched.
    ''' </summary>
    Private Sub SearchLookUpEditProject_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SearchLookUpEditProject.ButtonClick
        If e.Button.Kind = ButtonPredefines.Up Then
            Dim frmProjectsAdd As New optProjectsAdd
            If frmProjectsAdd.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim dt As DataTable = Zenrerix.Core.Access.Projects.LoadProjects(OptionSetting.DBConnection.ConnectionString)
                SearchLookUpEditProject.Properties.DataSource = dt
                SearchLookUpEditProject.EditValue = frmProjectsAdd.ProjectId
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves input focus to the received-amount editor; the result of Focus is not acted on.
    ''' </summary>
    Private Sub FocusMoney()
        Dim focused As Boolean = CalcEditMoney.Focus()
    End Sub
#End Region

    ''' <summary>
    ''' This button shows the demo-version message through AccessDBFunctions, and the same happens
    ''' whenever auto penalty fires on a payer change.
    ''' </summary>
    Private Sub btnPenalty_Click(sender As Object, e As EventArgs) Handles btnPenalty.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

#Region "Setting Setting"
    ''' <summary>
    ''' Saves the old-residents-dues choice for the current user and refreshes the cached settings
    ''' table. DesignPayerSettings then runs so the payer list is rebuilt under the new rule.
    ''' </summary>
    Private Sub tsShowOldResidnetsDues_Toggled(sender As Object, e As EventArgs) Handles tsShowOldResidnetsDues.Toggled
        If Not isloading Then
            If tsShowOldResidnetsDues.IsOn Then
                Call Settings.SetSettingValue(SettingBank.ShowOldResidentsDues, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.ShowOldResidentsDues, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            ' Reloading the cached table is what makes later GetSettingValue calls in this form
            ' return the value just written.
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)

            ' Only the side effect of DesignPayerSettings is needed here; its String result is
            ' stored in a local that nothing reads.
            Dim k As String = DesignPayerSettings() 'if change this setting, payer list should rebuild correctly
        End If
    End Sub

    ''' <summary>
    ''' Resident-only and with-history changes alter which payers qualify, so each reloads the payer
    ''' list with LoadPayers(True) after refreshing the cache.
    ''' </summary>
    Private Sub tsOnlyResidents_Toggled(sender As Object, e As EventArgs) Handles tsOnlyResidents.Toggled
        If Not isloading Then
            If tsOnlyResidents.IsOn Then
                Call Settings.SetSettingValue(SettingBank.OnlyWriteResidents, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.OnlyWriteResidents, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)
            LoadPayers(True)
        End If
    End Sub

    ''' <summary>
    ''' Turning remembering on also stores the current radio index as LastPayKind, so the next Load
    ''' restores it. Turning it off leaves the old LastPayKind stored but unused.
    ''' </summary>
    Private Sub tsRememberLastPayKind_Toggled(sender As Object, e As EventArgs) Handles tsRememberLastPayKind.Toggled
        If Not isloading Then
            If tsRememberLastPayKind.IsOn Then
                Call Settings.SetSettingValue(SettingBank.RememberLastPayKind, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
                Call Settings.SetSettingValue(SettingBank.LastPayKind, CStr(rdrgrpPayKind.SelectedIndex), A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.RememberLastPayKind, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)
        End If
    End Sub

    Private Sub tsWithHistory_Toggled(sender As Object, e As EventArgs) Handles tsWithHistory.Toggled
        If Not isloading Then
            If tsWithHistory.IsOn Then
                Call Settings.SetSettingValue(SettingBank.WithHistory, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.WithHistory, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)
            LoadPayers(True)
        End If
    End Sub

    Private Sub tsReselectPayer_Toggled(sender As Object, e As EventArgs) Handles tsReselectPayer.Toggled
        If Not isloading Then
            If tsReselectPayer.IsOn Then
                Call Settings.SetSettingValue(SettingBank.ReselectPayer, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.ReselectPayer, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)
        End If
    End Sub


    ''' <summary>
    ''' The amount editor's second button follows the switch even while isloading is True, because
    ''' that line sits outside the guard. Only the database write is skipped during loading.
    ''' </summary>
    Private Sub tsCanChangeDuesTypeSelection_Toggled(sender As Object, e As EventArgs) Handles tsCanChangeDuesTypeSelection.Toggled
        If Not isloading Then
            If tsCanChangeDuesTypeSelection.IsOn Then
                Call Settings.SetSettingValue(SettingBank.CanChangeDuesTypeSelection, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.CanChangeDuesTypeSelection, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)
        End If
        CalcEditMoney.Properties.Buttons(1).Visible = tsCanChangeDuesTypeSelection.IsOn
    End Sub


    ''' <summary>
    ''' The column visibility is applied outside the guard, so a switch turned on during Load also
    ''' shows the bank-account and unit-code columns that Load does not touch when the setting is
    ''' "1".
    ''' </summary>
    Private Sub tsShowAdditionalFields_Toggled(sender As Object, e As EventArgs) Handles tsShowAdditionalFields.Toggled
        If Not isloading Then
            If tsShowAdditionalFields.IsOn Then
                Call Settings.SetSettingValue(SettingBank.ShowAdditionalFields, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.ShowAdditionalFields, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)
        End If
        PersonSelector1.ShowBankAccountColumn = tsShowAdditionalFields.IsOn
        PersonSelector1.ShowUnitCodeColumn = tsShowAdditionalFields.IsOn
    End Sub

    ''' <summary>
    ''' Only persists the choice; the effect appears on the next payer change, which clicks
    ''' btnPenalty when the switch is on.
    ''' </summary>
    Private Sub tsCalcPenaltyAuto_Toggled(sender As Object, e As EventArgs) Handles tsCalcPenaltyAuto.Toggled
        If Not isloading Then
            If tsCalcPenaltyAuto.IsOn Then
                Call Settings.SetSettingValue(SettingBank.CalcPenaltyAuto, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.CalcPenaltyAuto, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)
        End If
    End Sub

    ''' <summary>
    ''' Shows the demo-version message, like the penalty button.
    ''' </summary>
    Private Sub btnPOSBANCancelWait_Click(sender As Object, e As EventArgs) Handles btnPOSBANCancelWait.Click
        AccessDBFunctions.ShowMessageOfDemoVersion()
    End Sub

    Private Sub tsPrintPenaltiesAsOneRecord_Toggled(sender As Object, e As EventArgs) Handles tsPrintPenaltiesAsOneRecord.Toggled
        If Not isloading Then
            If tsPrintPenaltiesAsOneRecord.IsOn Then
                Call Settings.SetSettingValue(SettingBank.PrintPenaltiesAsOneRecord, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.PrintPenaltiesAsOneRecord, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)
        End If
    End Sub

    Private Sub tsShowDocumentsAfterPayment_Toggled(sender As Object, e As EventArgs) Handles tsShowDocumentsAfterPayment.Toggled
        If Not isloading Then
            If tsShowDocumentsAfterPayment.IsOn Then
                Call Settings.SetSettingValue(SettingBank.ShowDocumentsAfterPayment, CommonSettingValues.setValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            Else
                Call Settings.SetSettingValue(SettingBank.ShowDocumentsAfterPayment, CommonSettingValues.unsetValue, A.k.UserId, OptionSetting.DBConnection.ConnectionString)
            End If
            OptionSetting.dtAllSettings = Settings.GetAllSettingValues(OptionSetting.DBConnection.ConnectionString)
        End If
    End Sub


    ''' <summary>
    ''' Unchecking the per-receipt print option while its layout item is visible explains, in a
    ''' message box, how to change the global setting. Hidden items and checking the box show
    ''' nothing.
    ''' </summary>
    Private Sub chkPrintResidForThis_CheckedChanged(sender As Object, e As EventArgs) Handles chkPrintResidForThis.CheckedChanged
        Try
            ' And, not AndAlso, is used, so both conditions are evaluated; the result is the same
            ' because neither side has side effects.
            If Not chkPrintResidForThis.Checked And lciPrintResidForThis.Visibility = Utils.LayoutVisibility.Always Then XtraMessageBox.Show(CommonFunctions.ExtractRes(ResourceTexts.SetPrintReceivedMoneyResidForAllRecMoExplanation), CommonFunctions.ExtractRes(ResourceTexts.Message), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(CommonFunctions.ExtractRes(ResourceTexts.ErrorAccruedWhileDoingSomethingParameter), CommonFunctions.ExtractRes(ResourceTexts.Receive), ex.Message), CommonFunctions.ExtractRes(ResourceTexts.Error), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the print option: the message appears only when the box is unchecked and its
    ''' layout item is visible.
    ''' </summary>
    Private Sub chkSendSMSForThis_CheckedChanged(sender As Object, e As EventArgs) Handles chkSendSMSForThis.CheckedChanged
        Try
            If Not chkSendSMSForThis.Checked And lciSendSMSForThis.Visibility = Utils.LayoutVisibility.Always Then
                XtraMessageBox.Show(CommonFunctions.ExtractRes(ResourceTexts.SetSMSsendForAllRecMoExplanation), CommonFunctions.ExtractRes(ResourceTexts.Message), MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(CommonFunctions.ExtractRes(ResourceTexts.ErrorAccruedWhileDoingSomethingParameter), CommonFunctions.ExtractRes(ResourceTexts.Receive), ex.Message), CommonFunctions.ExtractRes(ResourceTexts.Error), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Dues header buttons are told apart by caption, compared with the localized resource texts
    ''' Add and ShowAll. A caption matching neither does nothing. Any exception is shown in an error
    ''' box rather than propagated.
    ''' </summary>
    Private Sub lcgDues_CustomButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs) Handles lcgDues.CustomButtonClick
        Try

            Dim buttonname As String = e.Button.Properties.Caption

            ' After a dialog closes, DesignPayerSettings rebuilds the payer data. For Add this
            ' happens only on DialogResult.Yes; for ShowAll it happens after any close.
            Select Case buttonname
                Case CommonFunctions.ExtractRes(ResourceTexts.Add)
                    Using optduad As New optDueAdd
                    optduad.preSelectedPerson = PersonSelector1.EditValue 'person holds has been selected
                    If optduad.ShowDialog = Windows.Forms.DialogResult.Yes Then DesignPayerSettings()
                    End Using

                Case CommonFunctions.ExtractRes(ResourceTexts.ShowAll)
                    Using frmDues As New optDues
                    Dim MyFormPos As String
                    ' CreateSubKey opens the key, creating it if absent. A missing value returns
                    ' Nothing, which VB string comparison treats as "", so the size is then left
                    ' as designed.
                    Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegedirPath)
                        MyFormPos = regKey.GetValue(RegfmDuesDimFilePos)
                    End Using
                    ' The saved text is either "Max" or width, SepKavesh, height. For example, 900
                    ' then SepKavesh then 650 gives Width 900 and Height 650, with WindowState
                    ' forced to Normal so the size applies.
                    If MyFormPos <> "Max" And MyFormPos <> "" Then
                        frmDues.WindowState = FormWindowState.Normal
                        frmDues.Width = CInt(MyFormPos.Substring(0, MyFormPos.IndexOf(SepKavesh)))
                        frmDues.Height = CInt(MyFormPos.Substring(MyFormPos.IndexOf(SepKavesh) + 1))
                    End If

                    frmDues.preSelectedPerson = PersonSelector1.EditValue
                    frmDues.ShowDialog()
                    DesignPayerSettings()
                    End Using
            End Select

        Catch ex As Exception
            XtraMessageBox.Show(String.Format(CommonFunctions.ExtractRes(ResourceTexts.ErrorAccruedWhileDoingSomethingParameter), CommonFunctions.ExtractRes(ResourceTexts.Receive), ex.Message), CommonFunctions.ExtractRes(ResourceTexts.Error), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the history report for the current payer with searching at load, restoring its size
    ''' from RegfmTafShmDimFilePos using the same width/height format as the dues form. The Finally
    ''' block disposes the report even when sizing or the dialog throws.
    ''' </summary>
    Private Sub btnSavabegh_Click(sender As Object, e As EventArgs) Handles btnSavabegh.Click
        Dim frmSavabegh As New rptSavabeghDaryaft
        Try
            frmSavabegh.preselectedperson = PersonSelector1.EditValue 'person holds has been selected
            frmSavabegh.SearchAtLoad = True
            Dim MyFormPos As String
            Using regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegedirPath)
                MyFormPos = regKey.GetValue(RegfmTafShmDimFilePos)
            End Using
            If MyFormPos <> "Max" And MyFormPos <> "" Then
                frmSavabegh.WindowState = FormWindowState.Normal
                frmSavabegh.Width = CInt(MyFormPos.Substring(0, MyFormPos.IndexOf(SepKavesh)))
                frmSavabegh.Height = CInt(MyFormPos.Substring(MyFormPos.IndexOf(SepKavesh) + 1))
            End If

            ' After the modal report closes, the payer-changed handler is rerun by hand so dues
            ' and credit reflect anything changed in the report.
            frmSavabegh.ShowDialog()
            PersonSelector1_EditValueChanged()
        Finally
            If frmSavabegh IsNot Nothing Then
                frmSavabegh.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' A person added through the selector triggers a full payer reload with the same True argument
    ''' the toggle handlers use.
    ''' </summary>
    Private Sub PersonSelector1_PersonAdded() Handles PersonSelector1.PersonAdded
        LoadPayers(True)
    End Sub

End Class
