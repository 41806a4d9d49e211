Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

' The handlers of the cost entry that no piece held: its load, which fills the lists and the
' switches from the settings and joins the handlers the other pieces hold to their controls, and
' the handlers of its cancel button, pay status, pay kind, cheques and cost value, which a cost
' paid in full pays.
Partial Public Class optHazinehAdd
    Inherits DevExpress.XtraEditors.XtraForm

    Private Const KeepPeriodDatesSetting As String = "optHazinehAdd_KeepPeriodDates"

    Private Sub optHazinehAdd_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        AddHandler trlsNewAssets.PopupMenuShowing, AddressOf OnAssetsPopupMenuShowing
        AddHandler trlsNewAssets.MouseDown, AddressOf OnAssetsMouseDown
        AddHandler lcgAssets.CustomButtonClick, AddressOf OnButtonPanelButtonClick
        AddHandler tsRemindingDevide.Toggled, AddressOf OnRemindingDevideToggled
        AddHandler chkUseTahator.CheckedChanged, AddressOf chkUseTahator_CheckedChanged
        AddHandler GridView5.CustomColumnDisplayText, AddressOf gvwPayList_CustomColumnDisplayText
        AddHandler CostKindSelector1.EditValueChanged, AddressOf CostKindSelector1_TextChanged

        CostKindSelector1.LoadData(ExpenseType.User)
        GroupSelector1.LoadData(False, False, 0, False)
        ContractorSelector1.LoadData()
        FillProjectsCombo()
        For Each account As Account In Accounts.GetAccounts(A.l.Connection.ConnectionString, True)
            Dim item As New ImageComboBoxItem With {.Description = account.Name, .Value = account.Id}
            cmbAccounts.Properties.Items.Add(item)
            RepositoryItemImageComboBoxSrcAccount.Items.Add(item)
        Next

        ' The switches show the stored choices; SetDefaultState keeps their handlers from storing
        ' them again.
        tsCloseFormAfterInsert.IsOn = GetSetting(_msg.hh(144559), _msg.hh(14568)) = _msg.hh(14471)
        tsCheckMojodi.IsOn = GetSetting(_msg.hh(120910), _msg.hh(14568)) = _msg.hh(14471)
        tsRemindingDevide.IsOn = GetSetting(A.i.hh(144628), A.i.hh(14568)) = A.i.hh(14471)
        tsKeepPeriodDates.IsOn = GetSetting(KeepPeriodDatesSetting, A.i.hh(14568)) = A.i.hh(14471)
        If GetSetting(_msg.hh(32411), _msg.hh(7209)) = _msg.hh(7209) Then lciKarmozd.Enabled = False
        rdgrpPayStatus.SelectedIndex = 0
        rdrgrpPayKind.SelectedIndex = 1
        rdrgrpMoneySource.SelectedIndex = 0
        SetDefaultState = False
    End Sub

    Private Sub FillProjectsCombo()
        SearchLookUpEditProject.Properties.DataSource = Projects.LoadProjects(A.l.Connection.ConnectionString)
    End Sub

    ''' <summary>
    ''' The cheques of the account chosen.
    ''' </summary>
    Private Sub LoadCheques()
        SearchLookUpEditCheques.Properties.DataSource = IssuedCheques.LoadIssuedCheques(A.l.Connection.ConnectionString, cmbAccounts.EditValue, 0, True, "", "", "", "", "", "", True, False)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    ''' <summary>
    ''' Status 0 pays the whole cost, so the paid amount follows the cost's and is not entered;
    ''' status 1 pays the amount entered; status 2 pays nothing, so no payment is entered.
    ''' </summary>
    Private Sub rdgrpPayStatus_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdgrpPayStatus.SelectedIndexChanged
        lcgPayDetail.Enabled = rdgrpPayStatus.SelectedIndex <> 2
        lciPaidAmount.Enabled = rdgrpPayStatus.SelectedIndex = 1
        If rdgrpPayStatus.SelectedIndex = 0 Then CalcEditPaidAmount.EditValue = CalcEditCostValue.EditValue
        If rdgrpPayStatus.SelectedIndex = 2 Then CalcEditPaidAmount.EditValue = 0
    End Sub

    ''' <summary>
    ''' Kinds 1 and 3 take a reference number, kind 2 a cheque of the account chosen.
    ''' </summary>
    Private Sub rdrgrpPayKind_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdrgrpPayKind.SelectedIndexChanged
        lciCheques.Enabled = rdrgrpPayKind.SelectedIndex = 2 AndAlso cmbAccounts.SelectedIndex > -1
        lciRefNo.Enabled = rdrgrpPayKind.SelectedIndex = 1 OrElse rdrgrpPayKind.SelectedIndex = 3
    End Sub

    Private Sub SearchLookUpEditCheques_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles SearchLookUpEditCheques.ButtonClick
        If e.Button.Kind = ButtonPredefines.Glyph Then
            Using chequeForm As New optIssuedChequesAdd
                If cmbAccounts.SelectedIndex > -1 Then chequeForm.AccountID = cmbAccounts.EditValue
                If chequeForm.ShowDialog() = DialogResult.OK Then
                    LoadCheques()
                    SearchLookUpEditCheques.EditValue = chequeForm.ChqueID
                End If
            End Using
        End If
    End Sub

    Private Sub CalcEditCostValue_EditValueChanging(ByVal sender As Object, ByVal e As ChangingEventArgs) Handles CalcEditCostValue.EditValueChanging
        If rdgrpPayStatus.SelectedIndex = 0 Then CalcEditPaidAmount.EditValue = e.NewValue
    End Sub

    Private Sub tsKeepPeriodDates_Toggled(ByVal sender As Object, ByVal e As EventArgs) Handles tsKeepPeriodDates.Toggled
        If Not SetDefaultState Then
            Settings.SetSettingValue(KeepPeriodDatesSetting, If(tsKeepPeriodDates.IsOn, A.i.hh(14471), A.i.hh(14568)), A.k.UserId, A.l.Connection.ConnectionString)
            A.l.LastReadSettings = Settings.GetAllSettingValues(A.l.Connection.ConnectionString)
        End If
    End Sub

End Class
