' Splits one cost among the units of a group by each unit's recorded usage, and shows the per-unit
' amounts in a grid bound to the first table of DataSet1. Load restores the user's settings and
' reads the cost into GettedCost. It fills the editors from that cost, then calls UnitLoad, which
' counts the group's units into _unitCount and adds one table row per unit usage. btnCalc_Click
' computes each row's Amount by the method chosen in rdgrpCalcCostType, and several toggles save
' their state as user settings and rerun that calculation. _isLoading stays True until Load ends,
' so the setting assignments made during Load are not written back.
Imports DevExpress.XtraEditors
Imports Microsoft.Win32
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccess.EntityClasses

Partial Public Class optHazinehDevideByUsage
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The cost being divided, set in Load before UnitLoad runs; every handler that reads it
    ''' depends on Load having run first.
    ''' </summary>
    Dim GettedCost As CostEntity
    ''' <summary>
    ''' Set by UnitLoad; zero means no units were found, and then both calculation and usage editing
    ''' refuse to run.
    ''' </summary>
    Dim _unitCount As Integer
    Dim _isLoading As Boolean = True

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        If DxValidationProvider1.Validate = False Then Exit Sub
        ' For an Integer, comparing with Nothing is comparing with 0, so this stops when UnitLoad
        ' found no units.
        If _unitCount = Nothing Then
            XtraMessageBox.Show("NoUnitFound", "Important", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Dim Amount_float As Double = CalcEditCostValue.Value
        ' Nothing for a Double is 0, so each row's Amount starts from 0 unless the subscription is
        ' shared out separately.
        Dim SubscriptionToDevideSeparately_int As Double = Nothing
        If lciDivideSubscriptionSeparately.Enabled = True Then
            If chkDivideSubscriptionSeparately.Checked = True Then
                ' The subscription is taken out of the amount split by usage and shared equally
                ' among all rows instead; Convert.ToInt32 rounds to the nearest whole number, e.g.
                ' 1000 over 3 rows gives 333 each.
                Amount_float = Amount_float - GettedCost.Subscription
                SubscriptionToDevideSeparately_int = Convert.ToInt32(GettedCost.Subscription / DataSet1.Tables(0).Rows.Count)
            End If
        End If

        Dim eachAmount_float As Double = 0
        Dim eachUsage_float As Double = 0

        ' For the cost's own group the rate comes from the grid's usage summary; otherwise the
        ' non-null usages returned for group 0 are summed. Example: amount 1200 over total usage
        ' 400 gives 3 per unit of usage.
        If GettedCost.GroupId = GroupSelector1.EditValue Then
            eachUsage_float = Amount_float / colUnitUsage.SummaryItem.SummaryValue
        Else
            Dim totUsage_float As Double = 0
            Dim usages = ExpenseUnitUsageHistory.GetUsageOfUnits(GettedCost.Id, 0, Language.Connection.ConnectionString)

            For Each usage As UnitUsageValue In usages
                If IsNothing(usage.Usage) = False Then
                    totUsage_float = totUsage_float + usage.Usage
                End If
            Next
            eachUsage_float = Amount_float / totUsage_float
        End If

        ' Rate per unit of group usage, used only by method 0; VB converts the text to a number.
        ' Example: 1200 / 600 gives 2. Load disables method 0 when this box is empty.
        If txtGroupUsage.Text <> "" Then
            eachAmount_float = Amount_float / txtGroupUsage.Text
        End If

        ' Price ranges of the cost kind, read on every run so edits made through btnCostPriceRange
        ' apply to the next calculation.
        Dim allranges = CostKinds.GetCostPriceRangesAsCollection(GettedCost.CostKindId, Language.Connection.ConnectionString)
        ' The coefficient is a whole number or a fraction such as 3/4 (its box's mask); a whole
        ' number n is read as n/1.
        Dim coeffParts() As String = (txtCoeff.Text & "/1").Split("/"c)

        For i As Integer = 0 To DataSet1.Tables(0).Rows.Count - 1
            Dim row As DataRow = DataSet1.Tables(0).Rows(i)
            ' Every row is reset to its subscription share, so repeated runs do not add up; rows
            ' without usage keep only this unrounded share.
            row("Amount") = SubscriptionToDevideSeparately_int
            If IsNothing(row("UnitUsage")) = False And IsDBNull(row("UnitUsage")) = False Then
                Select Case rdgrpCalcCostType.SelectedIndex
                    Case 0
                        ' Method 0: usage times group-usage rate times the coefficient. Example:
                        ' usage 50, rate 2, coefficient 3/4 gives 75 added to the share.
                        row("Amount") += row("UnitUsage") * eachAmount_float * coeffParts(0) / coeffParts(1)
                    Case 1
                        ' Method 1: usage times the per-usage rate times the coefficient, e.g. 50
                        ' × 3 × 1/1 adds 150.
                        row("Amount") += row("UnitUsage") * eachUsage_float * coeffParts(0) / coeffParts(1)
                    Case 2
                        ' Method 2 is tiered and applies only to positive usage; a row with zero
                        ' or negative usage keeps just its share.
                        If row("UnitUsage") > 0 Then

                            Dim AnyValid As Boolean = False
                            ' Each range whose lower bound is below the usage adds its full width,
                            ' or only the part the usage reaches, times its Amount, minus its
                            ' SubtractionItem. Example with ranges 0–10 at 5 and 10–20 at 8 and no
                            ' subtraction: usage 15 adds 10×5 + 5×8 = 90.
                            For Each Range As CostPriceRangeEntity In allranges
                                If row("UnitUsage") > Range.RangeFrom Then
                                    If row("UnitUsage") >= Range.RangeTo Then
                                        'from lower range to max range
                                        row("Amount") += ((Range.RangeTo - Range.RangeFrom) * Range.Amount) - Range.SubtractionItem
                                    Else
                                        'under range
                                        row("Amount") += ((row("UnitUsage") - Range.RangeFrom) * Range.Amount) - Range.SubtractionItem
                                    End If
                                    ' AnyValid becomes True only when the usage lies inside some
                                    ' range, above its lower bound and not above its upper bound.
                                    If row("UnitUsage") <= Range.RangeTo Then AnyValid = True
                                End If
                            Next
                            ' With no matching range the row is zeroed and the whole run stops.
                            ' Rows before it keep their new amounts, rows after it keep their old
                            ' ones, and the grid is not refreshed.
                            If AnyValid = False Then
                                row("Amount") = 0
                                Dim res = XtraMessageBox.Show("usageOfThisUnitIs" & row("UnitUsage") & "shomareGir", "Important", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                Exit Sub
                            End If
                        End If
                End Select
                ' Rounds to the nearest multiple of the rounding amount, e.g. 1234 with 100 gives
                ' Math.Round(12.34) × 100 = 1200; Math.Round and Convert.ToInt64 both send .5 to
                ' the even neighbour.
                If lciRoundAmount.Enabled = True And tsRoundValue.IsOn = True Then
                    row("Amount") = Math.Round(Convert.ToDouble(row("Amount")) / Convert.ToDouble(txtRoundAmount.Text)) * Convert.ToDouble(txtRoundAmount.Text)
                Else
                    row("Amount") = Convert.ToInt64(row("Amount"))
                End If
            End If
        Next
        ' The rows were changed in place, so the grid is told to redraw them.
        GridControl1.RefreshDataSource()
    End Sub

    ''' <summary>
    ''' Unlike most setting handlers here, it saves without checking _isLoading. After writing, it
    ''' reloads Language.AllSettings from the store.
    ''' </summary>
    Private Sub cmbDueFor_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDueFor.SelectedIndexChanged
        btnSave.Text = "btnSaveForDue" & cmbDueFor.Text
        Settings.SetSettingValue("ExpFor", cmbDueFor.Text, Globals.CurrentUserSettings, Language.Connection.ConnectionString)
        Language.AllSettings = Settings.GetAllSettingValues(Language.Connection.ConnectionString)
    End Sub

    ''' <summary>
    ''' Opens the usage editor modally for this cost, then rebuilds the rows from the stored usages
    ''' with every Amount back at 0, so amounts must be calculated again.
    ''' </summary>
    Private Sub btnUsageByCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsageByCounter.Click
        If DxValidationProvider1.Validate = False Then Exit Sub
        If _unitCount = Nothing Then
            XtraMessageBox.Show("NoUnitFound", "Important", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        Dim mng As New optUnitExpenseUsageHistory
        Dim winSize As String
        ' CreateSubKey opens the key under the current user, or creates it if it is missing.
        Using key = Registry.CurrentUser.CreateSubKey("RegName")
            winSize = key.GetValue("UsageWinWH")
        End Using
        ' The stored size holds the width before the separator and the height after it, e.g. 800,
        ' separator, 600. It is skipped when it holds the maximized marker or is missing, since a
        ' missing value equals "" in VB.
        If winSize <> "FrmWinFullScreenWH" And winSize <> "" Then
            mng.WindowState = FormWindowState.Normal
            mng.Width = winSize.Substring(0, winSize.IndexOf("FrmWinWHdimansionDeliver"))
            mng.Height = winSize.Substring(winSize.IndexOf("FrmWinWHdimansionDeliver") + "FrmWinWHdimansionDeliver".Length)
        End If
        ' The dialog gets the cost kind, the group now selected and the cost's own group.
        mng.CostKindId = GettedCost.CostKindId
        mng.GroupId = GroupSelector1.EditValue
        mng.ExpDetailGroupId = GettedCost.GroupId
        Dim mngResult = mng.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        mng.Dispose()
        ' Reloads with the cost's own group, not the selector's value as UnitLoad uses.
        Dim units = ExpenseUnitUsageHistory.GetUsageOfUnits(GettedCost.Id, GettedCost.GroupId, Language.Connection.ConnectionString)
        DataSet1.Clear()

        For Each usageValue In units
            Dim row As DataRow = DataSet1.Tables(0).NewRow
            row("Id") = usageValue.UnitID
            ' A null usage leaves the column DBNull, so btnCalc skips that row.
            If IsNothing(usageValue.Usage) = False Then row("UnitUsage") = usageValue.Usage
            row("Amount") = 0
            row("GroupName") = usageValue.GroupName
            row("UnitName") = usageValue.UnitName
            DataSet1.Tables(0).Rows.Add(row)
        Next
        GridControl1.RefreshDataSource()
    End Sub

    ''' <summary>
    ''' Each index is stored as one of three strings, which Load maps back to the same indexes.
    ''' </summary>
    Private Sub rdgrpOtherExpenseKindHow_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdgrpOtherExpenseKindHow.SelectedIndexChanged
        Select Case rdgrpOtherExpenseKindHow.SelectedIndex
            Case 0
                Settings.SetSettingValue("OtherExpenseCasesKind", "allUnits_WarningLimitNotApplied", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            Case 1
                Settings.SetSettingValue("OtherExpenseCasesKind", "allunits_WarningNotSent", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            Case 2
                Settings.SetSettingValue("OtherExpenseCasesKind", "onlyunitsWithWarning_WarningLimitApplied", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
        End Select
        Language.AllSettings = Settings.GetAllSettingValues(Language.Connection.ConnectionString)
    End Sub


    Private Sub optHazinehDevideByUsage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbDueFor.Text = Language.GetSettingValueOrAdd("ExpFor", "txtDuesCaption")
        DuesKindSelector1.LoadData()
        Dim SettingKindHow As String = Language.GetSettingValueOrAdd("OtherExpenseCasesKind", "allUnits_WarningLimitNotApplied")
        Select Case SettingKindHow
            Case "allUnits_WarningLimitNotApplied"
                rdgrpOtherExpenseKindHow.SelectedIndex = 0
            Case "allunits_WarningNotSent"
                rdgrpOtherExpenseKindHow.SelectedIndex = 1
            Case "onlyunitsWithWarning_WarningLimitApplied"
                rdgrpOtherExpenseKindHow.SelectedIndex = 2
        End Select

        Dim SettingChkUnit As String = Language.GetSettingValueOrAdd("ChkUnit", "settingValue_0")
        If SettingChkUnit = "settingValue_1" Then
            chkDivideSubscriptionSeparately.Checked = True
        End If

        ' The stored text is converted to an Integer and used as the method index; the default 1
        ' selects usage-based division.
        Dim Settingcmbkind As Integer = Language.GetSettingValueOrAdd("cmbExp", "1")
        rdgrpCalcCostType.SelectedIndex = Settingcmbkind

        Dim SettingTxtCoef As String = Language.GetSettingValueOrAdd("txtDueCoeff", "1")
        txtCoeff.Text = SettingTxtCoef

        ' The selector is filled before its EditValue is set below.
        GroupSelector1.LoadData(False, False, 0, False)

        ' GettedCost must be loaded before anything below, since the group, amount, subscription and unit
        ' loading all read it.
        GettedCost = CostsAndPayments.GetCostEntity(CostId, Language.Connection.ConnectionString)

        ' Starts on the cost's own group, so btnCalc uses the grid's usage summary until the user
        ' picks another group.
        GroupSelector1.EditValue = GettedCost.GroupId
        txtExpType.Text = CostKinds.GetCostKindFullTitle(GettedCost.CostKindId, Language.Connection.ConnectionString)
        CalcEditCostValue.EditValue = GettedCost.Amount
        txtCostDate.Text = GettedCost.CostDate
        PersianDatePickerDueDate.PersianText.Text = GettedCost.CostDate
        txtGroupUsage.EditValue = GettedCost.GroupUsage
        ' The separate subscription option is disabled when the subscription is null or zero, so
        ' btnCalc then never subtracts it.
        If IsNothing(GettedCost.Subscription) = False Then
            CalcEditSubscription.EditValue = GettedCost.Subscription
            If GettedCost.Subscription = 0 Then
                lciDivideSubscriptionSeparately.Enabled = False
            End If
        Else
            CalcEditSubscription.EditValue = 0
            lciDivideSubscriptionSeparately.Enabled = False
        End If
        ' Without group usage, method 1 is forced and method 0 disabled, whatever the stored
        ' setting says.
        If txtGroupUsage.Text = "" Then
            rdgrpCalcCostType.SelectedIndex = 1
            rdgrpCalcCostType.Properties.Items(0).Enabled = False
        End If

        Dim SettingRoundValue As String = Language.GetSettingValueOrAdd("chkRoundValue", "settingValue_0")
        If SettingRoundValue = "settingValue_1" Then
            tsRoundValue.IsOn = True
        Else
            tsRoundValue.IsOn = False
        End If

        txtRoundAmount.Text = Language.GetSettingValueOrAdd("txtRoundAmount", "100")
        ' Runs after GettedCost and the group selector are set, since it reads both.
        UnitLoad()

        ' The dues kind is stored per cost kind; the default marker means none has been stored
        ' yet.
        Dim Ret As String = Language.GetSettingValueOrAdd("Group" & GettedCost.CostKindId, "autogenerateError")
        If Ret <> "autogenerateError" Then
            DuesKindSelector1.EditValue = Convert.ToInt32(Ret)
        End If

        Dim SettingAutoPayKind As String = Language.GetSettingValueOrAdd("chkAutoPay", "settingValue_0")
        If SettingAutoPayKind = "settingValue_1" Then
            chkAutoPay.Checked = True
        Else
            chkAutoPay.Checked = False
        End If

        ' Any stored value other than the first marker selects index 1.
        Dim SettingAutoPayCondition As String = Language.GetSettingValueOrAdd("cmbAutoPayCondition", "CostPayedCaption")
        If SettingAutoPayCondition = "CostPayedCaption" Then
            cmbAutoPayCondition.SelectedIndex = 0
        Else
            cmbAutoPayCondition.SelectedIndex = 1
        End If

        Dim settingSend As String = Language.GetSettingValueOrAdd("chkSendSms", "settingValue_0")
        If settingSend = "settingValue_1" Then
            tsSendSMS.IsOn = True
        Else
            tsSendSMS.IsOn = False
        End If
        ' The handlers that save settings do so only while _isLoading is False.
        _isLoading = False
        btnSave.Enabled = CanDevide
    End Sub

    ''' <summary>
    ''' Counts the selected group's non-empty units, then replaces the table rows with the cost's
    ''' usage for that group.
    ''' </summary>
    Private Sub UnitLoad()
        _unitCount = 0
        Dim UnitsOfGroup As List(Of Zenrerix.Core.Access.Unit)

        Dim groupid As Integer = 0

        ' Selector values of 1 or less are passed on as 0.
        If GroupSelector1.EditValue > 1 Then
            groupid = GroupSelector1.EditValue
        End If

        Try
            UnitsOfGroup = Units.GetUnitsOfGroup(groupid, Zenrerix.Core.EmptyStatus.OnlyNotEmptyUnit, Language.Connection.ConnectionString)
            For i As Integer = 0 To UnitsOfGroup.Count - 1
                ' Unit must already be allocated by the caller with at least as many rows as the
                ' group has units. _unitCount ends as the unit count.
                Unit(_unitCount, 0) = UnitsOfGroup(i).Id
                _unitCount += 1  ''counts The Number Of Units
            Next
        Catch ex As Exception
            ' On failure a message is shown and the method goes on with whatever count was
            ' reached.
            XtraMessageBox.Show(String.Format("DataBaseError", "TryCatchedError", ex.Message), "errFaultTitle", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        ' With no units the table is left as it was.
        If _unitCount = Nothing Then
            XtraMessageBox.Show("NoUnitFound", "Important", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        Try
            ' The wait dialog shows while loading and is closed when the Using block ends.
            Using Dialog As New DevExpress.Utils.WaitDialogForm("PleaseWait", "UnitLoad") '////Loads Unit'sUsageValue
                DataSet1.Clear() '////Member Clear Is For Not Repitivive Every Unit's Value Loaded
                Dim LoadedUnitUsageValues = ExpenseUnitUsageHistory.GetUsageOfUnits(GettedCost.Id, groupid, Language.Connection.ConnectionString)

                DataSet1.Clear()
                For Each UnitUsageValue As Zenrerix.Core.Access.UnitUsageValue In LoadedUnitUsageValues
                    Dim row As DataRow = DataSet1.Tables(0).NewRow
                    row("Id") = UnitUsageValue.UnitID
                    If UnitUsageValue.Usage.HasValue Then
                        row("UnitUsage") = UnitUsageValue.Usage
                    End If
                    ' Amounts stay 0 until btnCalc runs.
                    row("Amount") = 0
                    row("UnitName") = UnitUsageValue.UnitName
                    row("GroupName") = UnitUsageValue.GroupName
                    DataSet1.Tables(0).Rows.Add(row)
                Next

                GridControl1.RefreshDataSource()
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("DataBaseError", "TryCatchedError", ex.Message), "errFaultTitle", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub tsRoundValue_Toggled(sender As Object, e As EventArgs) Handles tsRoundValue.Toggled
        ' btnCalc reads lciRoundAmount.Enabled, so it is set before the recalculation below.
        lciRoundAmount.Enabled = tsRoundValue.IsOn
        ' After loading, the setting is saved and the amounts recalculated.
        If _isLoading = False Then
            If tsRoundValue.IsOn = True Then
                Settings.SetSettingValue("chkRoundValue", "settingValue_1", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            Else
                Settings.SetSettingValue("chkRoundValue", "settingValue_0", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            End If
            Language.AllSettings = Settings.GetAllSettingValues(Language.Connection.ConnectionString)
            ' PerformClick runs the full btnCalc handler, including its validation and its error
            ' messages.
            btnCalc.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Saves the window state under the current user: a marker when maximized, otherwise a
    ''' formatted size string.
    ''' </summary>
    Private Sub optHazinehDevideByUsage_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Using key = Registry.CurrentUser.CreateSubKey("RegName")
            If Me.WindowState = FormWindowState.Maximized Then
                key.SetValue("LLName", "FrmWinFullScreenWH")
            Else
                key.SetValue("LLName", String.Format("FrmWinWHdimantionSet", Me.Width, Me.Height))
            End If
        End Using
    End Sub

    Private Sub chkSpecDeadline_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSpecDeadline.CheckedChanged
        ' The deadline date can be edited only while its box is checked.
        lciSpecDeadlineDate.Enabled = chkSpecDeadline.Checked
    End Sub

    Private Sub chkDivideSubscriptionSeparately_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDivideSubscriptionSeparately.CheckedChanged
        ' After loading, the choice is saved and the amounts recalculated with or without the
        ' separate subscription share.
        If _isLoading = False Then
            If chkDivideSubscriptionSeparately.Checked = True Then
                Settings.SetSettingValue("ChkUnit", "settingValue_1", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            Else
                Settings.SetSettingValue("ChkUnit", "settingValue_0", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            End If
            Language.AllSettings = Settings.GetAllSettingValues(Language.Connection.ConnectionString)
            btnCalc.PerformClick()
        End If
    End Sub

    Private Sub chkAutoPay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAutoPay.CheckedChanged
        If _isLoading = False Then
            If chkAutoPay.Checked = True Then
                Settings.SetSettingValue("chkAutoPay", "settingValue_1", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            Else
                Settings.SetSettingValue("chkAutoPay", "settingValue_0", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            End If
            Language.AllSettings = Settings.GetAllSettingValues(Language.Connection.ConnectionString)
        End If
        ' The condition combo is usable only while auto-pay is on, whatever the value of _isLoading.
        lciAutoPayCondition.Enabled = chkAutoPay.Checked
    End Sub

    ''' <summary>
    ''' Saves one of two values; Load reads the first back as index 0 and any other value as index
    ''' 1.
    ''' </summary>
    Private Sub cmbAutoPayCondition_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAutoPayCondition.SelectedIndexChanged
        If _isLoading = False Then
            If cmbAutoPayCondition.SelectedIndex = 0 Then
                Settings.SetSettingValue("cmbAutoPayCondition", "CostPayedCaption", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            Else
                Settings.SetSettingValue("cmbAutoPayCondition", "BankOnlyBoxTitle", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            End If
            Language.AllSettings = Settings.GetAllSettingValues(Language.Connection.ConnectionString)
        End If
    End Sub


    ''' <summary>
    ''' Opens the price range editor for this cost kind; method 2 uses those ranges.
    ''' </summary>
    Private Sub btnCostPriceRange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCostPriceRange.Click
        Try
            Using Frm As New mngCostPriceRange
                Frm.CostKindId = GettedCost.CostKindId
                Dim mngResult = Frm.ShowDialog
            End Using
        Catch ex As Exception
            XtraMessageBox.Show(String.Format("DataBaseError", "TryCatchedError", ex.Message), "errFaultTitle", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the SMS choice only after loading, but always shows or hides the notice label to match
    ''' the switch.
    ''' </summary>
    Private Sub tsSendSMS_Toggled(sender As Object, e As EventArgs) Handles tsSendSMS.Toggled
        If _isLoading = False Then
            If tsSendSMS.IsOn = True Then
                Settings.SetSettingValue("chkSendSms", "settingValue_1", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            Else
                Settings.SetSettingValue("chkSendSms", "settingValue_0", Globals.CurrentUserSettings, Language.Connection.ConnectionString)
            End If
            Language.AllSettings = Settings.GetAllSettingValues(Language.Connection.ConnectionString)
        End If
        If tsSendSMS.IsOn = True Then
            lblSMSWillBeSent.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lblSMSWillBeSent.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
    End Sub
End Class
