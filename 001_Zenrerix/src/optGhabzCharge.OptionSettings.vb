#Region "Imports"
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports Zenrerix.DALAccessDBSpecific.EntityClasses
Imports Zenrerix.DALAccessDBSpecific.FactoryClasses
Imports Zenrerix.DALAccessDBSpecific.HelperClasses
Imports Zenrerix.DALAccessDBSpecific.RelationClasses
Imports SD.LLBLGen.Pro.ORMSupportClasses
#End Region

Partial Public Class optGhabzCharge
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Option Setting"


    ''' <summary>
    ''' Layout enabling runs before the LoadingSettings check so the dependent items follow the
    ''' checkbox even while settings writes are suppressed. Clearing the two checkboxes raises their
    ''' own CheckedChanged handlers, which store No for those settings unless LoadingSettings is
    ''' True.
    ''' </summary>
    Private Sub chkSameCostsAsOne_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSameCostsAsOne.CheckedChanged

        ' A checked box enables the grouping item and disables the period and comment items. An
        ' unchecked box reverses all three, so grouping and the per-cost details are never enabled
        ' together.
        lciGroupExpensesBy.Enabled = chkSameCostsAsOne.Checked
        lciPrintExpensePeriod.Enabled = Not chkSameCostsAsOne.Checked
        lciPrintCostComment.Enabled = Not chkSameCostsAsOne.Checked
        If chkSameCostsAsOne.Checked Then
            ' Turning the option off again does not restore these two boxes; they stay cleared.
            ' Assigning False to a box that is already unchecked raises no CheckedChanged, so no
            ' No is written for it.
            chkPrintCostComment.Checked = False
            chkPrintExpensePeriod.Checked = False
        End If

        ' Writes are skipped here, but the enabled states and forced unchecks above have already
        ' been applied.
        If LoadingSettings = True Then Exit Sub
        ' Checked stores Yes and unchecked stores No under PrintExpensesSeperatly. The stored
        ' value follows this checkbox state directly.
        If chkSameCostsAsOne.Checked Then
            Settings.SetSettingValue(static_data_ids.PrintExpensesSeperatly,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.PrintExpensesSeperatly,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        ' conf is reloaded after each write so code that reads conf sees the value just stored.
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)

    End Sub

    ''' <summary>
    ''' This handler and the Yes/No handlers below share one pattern. Each skips while loading,
    ''' writes Yes or No for the control's current state under its own setting id, and then reloads
    ''' conf.
    ''' </summary>
    Private Sub chkPrintCostFullName_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPrintCostFullName.CheckedChanged

        ' Assigning Checked in code also raises CheckedChanged. While LoadingSettings is True,
        ' this guard keeps such an assignment from being written back as a user change.
        If LoadingSettings = True Then Exit Sub

        If chkPrintCostFullName.Checked Then
            Settings.SetSettingValue(static_data_ids.PrintCostFullName,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.PrintCostFullName,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        ' Every change costs one write and one full read of all settings, done synchronously on
        ' the UI thread.
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)

    End Sub

    ''' <summary>
    ''' This runs for changes made in code as well as by the user, so the guard below matters when
    ''' the combo is filled.
    ''' </summary>
    Private Sub cmbGroupExpensesBy_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGroupExpensesBy.SelectedIndexChanged

        If LoadingSettings = True Then Exit Sub

        ' The selected index is stored as text, so reordering or inserting combo items changes
        ' what stored values mean. An index of -1 is stored as "-1".
        Settings.SetSettingValue(static_data_ids.GroupExpensesOnPrintDiscountsBy,
                                     CStr(cmbGroupExpensesBy.SelectedIndex), A.k.UserId, DBConnection.ConnectionString)
        ' For example, picking the third item stores "2". Reading it back relies on the same item
        ' order.
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)
    End Sub

    ''' <summary>
    ''' Besides user clicks, this handler also runs when chkSameCostsAsOne clears this box. If that
    ''' happens outside loading, No is stored for PrintCostPeriodAndCreditStatus.
    ''' </summary>
    Private Sub chkPrintExpensePeriod_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPrintExpensePeriod.CheckedChanged

        If LoadingSettings = True Then Exit Sub

        If chkPrintExpensePeriod.Checked Then
            Settings.SetSettingValue(static_data_ids.PrintCostPeriodAndCreditStatus,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.PrintCostPeriodAndCreditStatus,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)

    End Sub

    ''' <summary>
    ''' The setting is written with the current user's id, so each user keeps their own value.
    ''' </summary>
    Private Sub chkSeparatePersonsDues_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSeparatePersonsDues.CheckedChanged

        If LoadingSettings = True Then Exit Sub

        If chkSeparatePersonsDues.Checked Then
            Settings.SetSettingValue(static_data_ids.SeparatePersonsDuesFromExactCharge,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.SeparatePersonsDuesFromExactCharge,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)

    End Sub

    ''' <summary>
    ''' Checked stores Yes under DontPrintCostsWhenIsZero. The box and the stored setting share the
    ''' same sense, with no inversion.
    ''' </summary>
    Private Sub chkDontPrintExpenseWhenIsZero_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDontPrintExpenseWhenIsZero.CheckedChanged

        If LoadingSettings = True Then Exit Sub

        If chkDontPrintExpenseWhenIsZero.Checked Then
            Settings.SetSettingValue(static_data_ids.DontPrintCostsWhenIsZero,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.DontPrintCostsWhenIsZero,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)

    End Sub

    ''' <summary>
    ''' This handler uses the same guard, write and reload order as the other checkbox handlers.
    ''' </summary>
    Private Sub chkShowFormerlyPersonsDues_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowFormerlyPersonsDues.CheckedChanged

        If LoadingSettings = True Then Exit Sub

        If chkShowFormerlyPersonsDues.Checked Then
            Settings.SetSettingValue(static_data_ids.ShowFormerlyPersonsDues,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.ShowFormerlyPersonsDues,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)


    End Sub

    ''' <summary>
    ''' The enabled state of the custom title item is set after the LoadingSettings check, so it
    ''' always follows the checkbox.
    ''' </summary>
    Private Sub chkUseCustomTitle_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseCustomTitle.CheckedChanged

        ' The guard is written as an If block instead of an early Exit Sub. That way the enabling
        ' step after it still runs while loading.
        If LoadingSettings = False Then
            If chkUseCustomTitle.Checked Then
                Settings.SetSettingValue(static_data_ids.UseCustomTitleOnPrintHeader,
                                         static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
            Else
                Settings.SetSettingValue(static_data_ids.UseCustomTitleOnPrintHeader,
                                         static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
            End If
            conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)
        End If

        ' The custom title text box is enabled only while this box is checked, during loading as
        ' well as after it.
        lciCustomTitle.Enabled = chkUseCustomTitle.Checked
    End Sub

    ''' <summary>
    ''' A toggle switch reports its state through IsOn and raises Toggled rather than
    ''' CheckedChanged. It stores Yes or No the same way as the checkboxes.
    ''' </summary>
    Private Sub tsPrintUnitAssets_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsPrintUnitAssets.Toggled

        If LoadingSettings = True Then Exit Sub
        If tsPrintUnitAssets.IsOn Then
            Settings.SetSettingValue(static_data_ids.PrintUnitAssets,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.PrintUnitAssets,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)

    End Sub

    ''' <summary>
    ''' The stored value follows the checkbox state at the moment of the event. There is no separate
    ''' save step for this option.
    ''' </summary>
    Private Sub chkPrintDuesDeadlineDate_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPrintDuesDeadlineDate.CheckedChanged

        If LoadingSettings = True Then Exit Sub

        If chkPrintDuesDeadlineDate.Checked Then
            Settings.SetSettingValue(static_data_ids.PrintDeadlineDateInGhabz,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.PrintDeadlineDateInGhabz,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)

    End Sub

    ''' <summary>
    ''' chkSameCostsAsOne can also clear this box. Outside loading, that clearing stores No for
    ''' PrintUnitCostCommentOnGhabz.
    ''' </summary>
    Private Sub chkPrintCostComment_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPrintCostComment.CheckedChanged

        If LoadingSettings = True Then Exit Sub

        If chkPrintCostComment.Checked Then
            Settings.SetSettingValue(static_data_ids.PrintUnitCostCommentOnGhabz,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.PrintUnitCostCommentOnGhabz,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)

    End Sub


    ''' <summary>
    ''' Index 0 of cmbDueFor means bills by unit category, checked against GridView2. Any higher
    ''' index means bills by unit, checked against GridView1.
    ''' </summary>
    Private Sub bntSaveAsPDF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntSaveAsPDF.Click

        ' And evaluates both sides. That is harmless here because both sides only read state. An
        ' index of -1 matches neither this branch nor the next, so it goes straight to saving.
        If cmbDueFor.SelectedIndex > 0 And GridView1.SelectedRowsCount = 0 Then

            ' For example, at index 1 with no GridView1 rows selected, the click lands here. At
            ' index 1 with GridView2 rows selected, it still lands here, because GridView2 is
            ' checked only for index 0.
            XtraMessageBox.Show(
                "There is no unit selected. Please select units you want to charge their dues for.",
                                 "ERROR",
                                 MessageBoxButtons.OK,
                                 MessageBoxIcon.Information,
                                 MessageBoxDefaultButton.Button1)
            ' Leaving here comes before any write, so a failed selection check stores no custom
            ' title and opens no dialog.
            Exit Sub

        ElseIf cmbDueFor.SelectedIndex = 0 And GridView2.SelectedRowsCount = 0 Then

            ' At index 0, only category selection counts, and GridView1's selection is ignored.
            ' For example, three selected categories and no selected units pass this check.
            XtraMessageBox.Show(
                "There is no unit category selected. Please select unit categories you want to charge",
                                 "ERROR",
                                 MessageBoxButtons.OK,
                                 MessageBoxIcon.Information,
                                 MessageBoxDefaultButton.Button1)
            ' As with the unit case, nothing is stored and the folder dialog never opens.
            Exit Sub

        Else

            ' The custom title text is stored only here, when saving, and not as it is typed. It
            ' is not stored when the checkbox is off, so the previously stored title stays.
            If chkUseCustomTitle.Checked Then
                ' The text is stored exactly as typed, so an empty box stores an empty title while
                ' the checkbox is on.
                Settings.SetSettingValue(static_data_ids.CustomTitleOnPrintHeader,
                                         txtCustomTitle.Text,
                                         A.k.UserId, DBConnection.ConnectionString)
                ' The reload runs before the folder dialog, so conf already holds the new title
                ' when CreateGhabz runs.
                conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)
            End If

            ' Cancelling the folder dialog ends the click with nothing written. The custom title
            ' stored above is kept either way.
            If (FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                ' CreateGhabz is handed only the chosen folder path. Everything else it needs
                ' comes from the form's own state and conf.
                Call CreateGhabz(FolderBrowserDialog1.SelectedPath)
            End If
        End If


    End Sub


    ''' <summary>
    ''' Any group change, whether made by the user or in code, calls ClearDataset1. The handler
    ''' omits the event parameters, which VB allows with Handles.
    ''' </summary>
    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged

        ' This clears data rather than reloading it, so whatever was held for the earlier group is
        ' dropped at once.
        Call ClearDataset1()

    End Sub

    ''' <summary>
    ''' This has the same structure as the unit-assets toggle, but it writes the PrintDiscounts
    ''' setting.
    ''' </summary>
    Private Sub tsPrintDiscounts_Toggled(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsPrintDiscounts.Toggled

        ' Without this guard, setting IsOn from stored values while loading would raise Toggled
        ' and write the same value straight back.
        If LoadingSettings = True Then Exit Sub
        If tsPrintDiscounts.IsOn Then
            Settings.SetSettingValue(static_data_ids.PrintDiscounts,
                                     static_data_ids.YES_NO_Value_Code_Yes, A.k.UserId, DBConnection.ConnectionString)
        Else
            Settings.SetSettingValue(static_data_ids.PrintDiscounts,
                                     static_data_ids.YES_NO_Value_Code_No, A.k.UserId, DBConnection.ConnectionString)
        End If
        ' After this reload, conf holds the discount choice just made, alongside every other
        ' stored setting.
        conf = Settings.GetAllSettingValues(DBConnection.ConnectionString)

    End Sub

#End Region

End Class
