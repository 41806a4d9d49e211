' Loads a set of payment-related settings from a key/value store into switches and numeric
' editors, and writes them back when the user saves. On load, each key is read through GetSetting
' with a fallback default, and Yes/No values are mapped onto toggle switches. Save first
' validates, then writes each key through Settings.SetSettingValue under CurrentUserId, and
' finally reloads the shared allSettings collection so the new values are used elsewhere. Load and
' save each catch any exception and show the database-connection error message.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Public Class mngRecPaySetting
    Private waitDialog As DevExpress.Utils.WaitDialogForm

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub mngRecPaySetting_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load
        Try


            ' A missing setting (an empty string) leaves the editor at its designer value, and
            ' the later settings are still loaded.
            Dim nextResid As Integer
            If Integer.TryParse(GetSetting(TableCols.KeyResidentCount.ToString, ""), nextResid) Then spnedtNextResid.EditValue = nextResid

            ' Only an exact ValYes turns the switch on; a missing key, ValNo or any other stored
            ' text leaves it off.
            Select Case GetSetting(TableCols.KeyNecessaryAccount.ToString, FieldValues.ValNo)
                Case FieldValues.ValYes
                    tsNecessaryAccount.IsOn = True
                Case Else
                    tsNecessaryAccount.IsOn = False
            End Select


            Select Case GetSetting(TableCols.KeyNecessaryPayNum.ToString, FieldValues.ValNo)

                Case FieldValues.ValYes
                    tsNecessaryRefNo.IsOn = True
                Case Else
                    tsNecessaryRefNo.IsOn = False
            End Select

            Select Case GetSetting(TableCols.KeyMustPayAllDues.ToString, FieldValues.ValNo)

                Case FieldValues.ValYes
                    tsMustPayAllDues.IsOn = True
                Case Else
                    tsMustPayAllDues.IsOn = False
            End Select

            Select Case GetSetting(TableCols.KeyLockCreditFormPayersReciepts.ToString, FieldValues.ValNo)

                Case FieldValues.ValYes
                    tsLockCredit.IsOn = True
                Case Else
                    tsLockCredit.IsOn = False
            End Select

            ' CDec throws on stored text that is not numeric, which jumps to the catch block, so
            ' the settings after this line, including the cost kind, are then not loaded.
            CalcEditLockCreditAmountOfOwners.Value = CDec(GetSetting(TableCols.KeyLockCreditAmountOfOwners.ToString, FieldValues.ValZero))
            CalcEditLockCreditAmountOfResidents.Value = CDec(GetSetting(TableCols.KeyLockCreditAmountOfResidents.ToString, FieldValues.ValZero))

            ' Once the counter is above 1 and at least one payment row exists, the counter becomes
            ' read-only; btnSave_Click checks ReadOnly and then skips writing this key.
            If spnedtNextResid.EditValue > 1 Then
                If Payments.GetPaymentsRowCount(db.ConnectionString) > 0 Then
                    spnedtNextResid.ReadOnly = True
                End If
            End If

            ' The selector is filled before the stored id is assigned below, so the id is applied
            ' to an already-loaded list.
            CostKindSelectorKarmozd.LoadData(ExpenseType.Karmozd)


            Dim karmozdCostKindId As String = GetSetting(TableCols.KeyCostKindIdKarmozd.ToString, FieldValues.ValZero)
            ' ValZero stands for no stored cost kind and leaves the selector empty;
            ' Convert.ToInt32 throws on non-numeric text, which is caught below.
            If karmozdCostKindId <> FieldValues.ValZero Then
                CostKindSelectorKarmozd.EditValue = Convert.ToInt32(karmozdCostKindId)
            End If
        Catch ex As Exception
            ' After an error the form stays open, showing whatever had been loaded before the
            ' failing step.
            Dim result As DialogResult = _
                DevExpress.XtraEditors.XtraMessageBox.Show(
                    String.Format(ErrorMessages.MsgConnectDbFailed, ErrorMessages.msgErrorDetail, ex.Message), _
                    ErrorMessages.msgConnectDbFailedtitle,
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Error,
                    MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' When validation fails, nothing is written and no message beyond the validation feedback
        ' appears.
        If DxValidationProvider1.Validate Then
            Try
                If Not spnedtNextResid.ReadOnly Then
                    Settings.SetSettingValue(TableCols.KeyResidentCount.ToString, spnedtNextResid.EditValue, CurrentUserId, db.ConnectionString)
                End If

                If tsNecessaryAccount.IsOn Then
                    Settings.SetSettingValue(TableCols.KeyNecessaryAccount.ToString, FieldValues.ValYes, CurrentUserId, db.ConnectionString)
                Else
                    Settings.SetSettingValue(TableCols.KeyNecessaryAccount.ToString, FieldValues.ValNo, CurrentUserId, db.ConnectionString)
                End If

                If tsNecessaryRefNo.IsOn Then
                    Settings.SetSettingValue(TableCols.KeyNecessaryPayNum.ToString, FieldValues.ValYes, CurrentUserId, db.ConnectionString)
                Else
                    Settings.SetSettingValue(TableCols.KeyNecessaryPayNum.ToString, FieldValues.ValNo, CurrentUserId, db.ConnectionString)
                End If

                If tsMustPayAllDues.IsOn Then
                    Settings.SetSettingValue(TableCols.KeyMustPayAllDues.ToString, FieldValues.ValYes, CurrentUserId, db.ConnectionString)
                Else
                    Settings.SetSettingValue(TableCols.KeyMustPayAllDues.ToString, FieldValues.ValNo, CurrentUserId, db.ConnectionString)
                End If

                ' The two amounts are written only while the lock switch is on; switching it off
                ' keeps the old amounts in the store, and the next load shows them again.
                If tsLockCredit.IsOn Then
                    Settings.SetSettingValue(TableCols.KeyLockCreditFormPayersReciepts.ToString, FieldValues.ValYes, CurrentUserId, db.ConnectionString)
                    Settings.SetSettingValue(TableCols.KeyLockCreditAmountOfOwners.ToString, CStr(CalcEditLockCreditAmountOfOwners.Value), CurrentUserId, db.ConnectionString)
                    Settings.SetSettingValue(TableCols.KeyLockCreditAmountOfResidents.ToString, CStr(CalcEditLockCreditAmountOfResidents.Value), CurrentUserId, db.ConnectionString)

                Else
                    Settings.SetSettingValue(TableCols.KeyLockCreditFormPayersReciepts.ToString, FieldValues.ValNo, CurrentUserId, db.ConnectionString)
                End If

                ' An empty selector is stored as ValZero, which the load treats as no selection,
                ' so the value survives a save/load cycle.
                If Not IsNothing(CostKindSelectorKarmozd.EditValue) Then
                    Settings.SetSettingValue(TableCols.KeyCostKindIdKarmozd.ToString, CStr(CostKindSelectorKarmozd.EditValue), CurrentUserId, db.ConnectionString)
                Else
                    Settings.SetSettingValue(TableCols.KeyCostKindIdKarmozd.ToString, FieldValues.ValZero, CurrentUserId, db.ConnectionString)
                End If

                ' This runs only after every write has succeeded; a failure partway through leaves
                ' the earlier keys saved but allSettings not refreshed.
                allSettings = Settings.GetAllSettingValues(db.ConnectionString)

                ' The flyout acts as the success notice and appears only when the whole save
                ' completes without an exception.
                FlyoutPanel1.ShowPopup()
            Catch ex As Exception
                Dim result As DialogResult = _
                    DevExpress.XtraEditors.XtraMessageBox.Show(
                        String.Format(ErrorMessages.MsgConnectDbFailed, ErrorMessages.msgErrorDetail, ex.Message), _
                        ErrorMessages.msgConnectDbFailedtitle,
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Error,
                        MessageBoxDefaultButton.Button1)
            End Try
        End If
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub tsLockCredit_Toggled(sender As Object, e As EventArgs) Handles tsLockCredit.Toggled
        ' The amount group can be edited only while the lock switch is on, which matches the save
        ' rule that writes the amounts only in that state.
        lcgLockCreditAmount.Enabled = tsLockCredit.IsOn
    End Sub
End Class
