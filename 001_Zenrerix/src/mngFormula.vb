''' <summary>
''' Lets the user edit the monthly charge formula of the group chosen in GroupSelector1, together
''' with a few global charge settings. Load reads the stored settings into the toggles and trackbar
''' and fills the grid's asset-type list; each group change runs LoadUnitsChargesConfig, which
''' copies the stored formula into the controls and binds its unit-assets table to the grid. Save
''' validates the inputs and builds a MonthlyChargeFormulaSettings from the controls. It then writes
''' that formula and the settings, reloads the form, and re-reads all settings. The trackbar, Hijri
''' and winter handlers call into each other to keep the share-of-costs and residence options
''' consistent.
''' </summary>
Public Class mngFormula

    ''' <summary>
    ''' Shared by LoadUnitsChargesConfig and the save button, so the table the grid edits is the
    ''' same object that gets saved.
    ''' </summary>
    Private unitAssetsTable As DataTable
    Private Sub mngFormula_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GroupSelector1.LoadData(False, True, 0, False)

        ' Falls back to 30 days when the setting is missing; assigning a different value raises
        ' EditValueChanged, which sets the cost-type radio and the share-of-costs box to match.
        TrackBarChargeRegDay.Value = CInt(GetSettingValue(SettingStrings.perceptionDateNormalDays, "30"))

        '---- بررسی استفاده یا عدم استفاده از سوابق سکونت باسابقه ----
        Select Case GetSettingValue(SettingStrings.IsResidencePersistResponse, SettingStrings.valueFalse)
            ' Only the exact valueTrue text turns the option on; checking it also raises
            ' CheckedChanged, which pops up the residence tip box during load.
            Case SettingStrings.valueTrue
                chkUseResidenceRecords.Checked = True
            Case Else
                chkUseResidenceRecords.Checked = False
        End Select

        '---- بررسی استفاده یا عدم استفاده از محاسبه چارت مخصوص مدت فصل زمستان ----
        Select Case GetSettingValue(SettingStrings.IsWinterPeriod, SettingStrings.valueFalse)
            Case SettingStrings.valueTrue
                ' Turning this on raises Toggled. Because that runs after the trackbar and
                ' residence box were loaded, a stored winter setting resets the trackbar to 0 and
                ' clears residence records whatever their stored values.
                tsSeasonalCharge.IsOn = True
            Case Else
                tsSeasonalCharge.IsOn = False
        End Select

        Select Case GetSettingValue(SettingStrings.UseHijriSolarMonth, SettingStrings.valueFalse)
            Case SettingStrings.valueTrue
                ' Turning Hijri on raises Toggled, which sets the trackbar to 0 and clears and
                ' disables share-of-costs.
                tsUseHijriMonth.IsOn = True
            Case Else
                tsUseHijriMonth.IsOn = False
        End Select

        ' Each asset type becomes a combo item whose Value is its Id and whose Description is its
        ' Name, so grid cells holding an Id show the type's name.
        Dim cUnitAssetTypes As DALAccess.HelperClasses.EntityCollection(Of DALAccess.EntityClasses.UnitAssetTypeEntity) = Core.Access.UnitAssetTypes.GetUnitAssetTypes(lstCon.ConnectionString)
        For intCount As Integer = 0 To cUnitAssetTypes.Count - 1
            Dim item As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            item.Description = cUnitAssetTypes.Items(intCount).Name
            item.Value = cUnitAssetTypes.Items(intCount).Id
            RepositoryItemImageComboBoxUnitAssetType.Items.Add(item)
        Next
    End Sub

    Private Sub chkMorePerson_CheckedChanged(sender As Object, e As EventArgs) Handles chkMorePerson.CheckedChanged
        spnMorePerson.Enabled = chkMorePerson.Checked
    End Sub

    Private Sub chkUseConstCharge_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseConstCharge.CheckedChanged
        pnlConstCharge.Enabled = chkUseConstCharge.Checked
    End Sub

    Private Sub chkUseMetrazh_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseMetrazh.CheckedChanged
        pnlMetrazh.Enabled = chkUseMetrazh.Checked
    End Sub

    Private Sub chkUseStage_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseStage.CheckedChanged
        pnlStage.Enabled = chkUseStage.Checked
    End Sub

    Private Sub chkEmptyUnit_CheckedChanged(sender As Object, e As EventArgs) Handles chkEmptyUnit.CheckedChanged
        pnlEmptyUnit.Enabled = chkEmptyUnit.Checked
    End Sub

    Private Sub chkUsePersonsCount_CheckedChanged(sender As Object, e As EventArgs) Handles chkUsePersonsCount.CheckedChanged
        pnlPersonsCount.Enabled = chkUsePersonsCount.Checked
    End Sub

    Private Sub chkUseCosts_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseCosts.CheckedChanged
        If chkUseCosts.Checked Then
            pnlCosts.Enabled = True
        Else
            pnlCosts.Enabled = False
        End If

    End Sub

    Private Sub chkUseRounding_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseRounding.CheckedChanged
        pnlRounding.Enabled = chkUseRounding.Checked
    End Sub

    Private Sub btnSaveChanges_Click(sender As Object, e As EventArgs) Handles btnSaveChanges.Click
        ' A value of 0 means no group is chosen, and the formula is keyed by group, so nothing is
        ' saved.
        If GroupSelector1.EditValue = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("هیچ گروهی برای فرمول محاسباتی انتخاب نشده است. جهت ذخیره فرمول محاسباتی می بایست گروهی ایجاد کنید یا گروه پیشفرض را انتخاب نمایید.", lstAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' VB's And binds tighter than Or, so each option is checked with its own text box. For
        ' example, rounding on with an empty round value stops here. Other amounts are not
        ' checked, and a blank one fails CDbl below and ends in the Catch.
        If chkUseConstCharge.Checked And txtConstChargeValue.Text = "" Or chkUsePersonsCount.Checked And txtPersonsCountValue.Text = "" Or chkUseMetrazh.Checked And txtMetrazhValue.Text = "" Or chkUseRounding.Checked And txtRoundValue.Text = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("فرمول محاسباتی مشخص شده ایراد دارد. لطفا از تکمیل بودن اطلاعاات خود اطمینان حاصل کنید.", lstAppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If

        '-----------settings for formula---------------.

        'Const charge
        Try
            ' Built new on every save, so every stored field comes from the current controls
            ' rather than the last loaded formula.
            Dim ent4thisMonth As New Core.Access.MonthlyChargeFormulaSettings
            ent4thisMonth.ConstantChargeOn = chkUseConstCharge.Checked
            ent4thisMonth.ConstantChargeAmount = CDbl(txtConstChargeValue.Text)

            'Unit Costs
            ent4thisMonth.UnitPortionOfCostsOn = chkUseCosts.Checked

            ' Index 1 sets only the current-month flag; any other index, including none selected,
            ' sets only the past-month flag, and the other flag keeps the new object's default.
            If rdgrpCostType.SelectedIndex = 1 Then
                ent4thisMonth.UnitPortionOfCostsBasedOnCurrentMonth = True
            Else
                ent4thisMonth.UnitPortionOfCostsBasedOnPastMonth = True
            End If

            ent4thisMonth.UseSpecifiedChargeAmountForUnits = chkUseUnitDefaultChargeAmount.Checked
            ent4thisMonth.AddingUnitCodeToMonthlyChargeAmount = chkAddUnitCode.Checked

            'Rounding
            ent4thisMonth.Rounding = chkUseRounding.Checked
            ent4thisMonth.RoundingAmount = CDbl(txtRoundValue.Text)

            'Number of People
            ent4thisMonth.NumberOfPeopleBasedOn = chkUsePersonsCount.Checked
            ent4thisMonth.NumberOfPeopleBasedAmount = CDbl(txtPersonsCountValue.Text)
            ent4thisMonth.NumberOfPeopleBasedCalculateForMinOn = chkMorePerson.Checked
            ' Convert.ToInt32 on the spin's decimal rounds half to even, so 2.5 becomes 2.
            ent4thisMonth.NumberOfPeopleBasedCalculateForMinNumber = Convert.ToInt32(spnMorePerson.Value)

            'Metrazh
            ent4thisMonth.MeterBasedOn = chkUseMetrazh.Checked
            ent4thisMonth.MeterBasedAmount = CDbl(txtMetrazhValue.Text)
            ent4thisMonth.MeterBasedCalculateForMinOn = chkMoreMetrazh.Checked
            ent4thisMonth.MeterBasedCalculateForMinNumber = Convert.ToDouble(spnMoreMetrazh.Value)

            'Floor
            ent4thisMonth.FloorBasedOn = chkUseStage.Checked
            ent4thisMonth.FloorBasedAmount = CDbl(txtStageValue.Text)

            ' Same pattern as the cost type: index 1 uses the floor coefficient, any other index
            ' charges per floor; LoadUnitsChargesConfig maps the flag back the same way.
            If rdgrpStageType.SelectedIndex = 1 Then
                ent4thisMonth.FloorBasedAmountMultiplyFloorCoefficient = True
            Else
                ent4thisMonth.FloorBasedAmountPerFloor = True
            End If

            ent4thisMonth.FloorBasedAmountMultiplyNumberOfPeople = chkZaribxPerson.Checked
            ent4thisMonth.FloorBasedAmountMultiplyMeter = chkZaribxMetrazh.Checked

            'Empty units
            ent4thisMonth.EmptyUnitsChargeOn = chkEmptyUnit.Checked
            ent4thisMonth.EmptyUnitsChargeConstantAmount = CDbl(txtEmptyUnit.Text)
            ent4thisMonth.EmptyUnitsChargePerMeterAmount = CDbl(txtMetrazhValue4EmptyUnits.Text)
            ' unitAssetsTable is the same DataTable bound to the grid, so the grid's rows are saved together
            ' with the formula.
            ent4thisMonth.UnitAssets = unitAssetsTable

            ' Saves under the selected group Id, then reloads from the store, so the controls and
            ' unitAssetsTable show the saved formula rather than the edited state.
            Core.Access.MonthlyChargeFormula.SetFormula(GroupSelector1.EditValue, ent4thisMonth, currentUser, lstCon.ConnectionString)
            LoadUnitsChargesConfig()

            ' Stored as text and read back with CInt on the next load.
            Core.Access.Settings.SetSettingValue(SettingStrings.perceptionDateNormalDays, CStr(TrackBarChargeRegDay.Value), currentUser, lstCon.ConnectionString)

            '---Residencce recordset---
            If chkUseResidenceRecords.Checked Then
                Core.Access.Settings.SetSettingValue(SettingStrings.IsResidencePersistResponse, SettingStrings.valueTrue, currentUser, lstCon.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue(SettingStrings.IsResidencePersistResponse, SettingStrings.valueFalse, currentUser, lstCon.ConnectionString)
            End If

            'Default charge kind
            Dim intDuesKindId As Integer = System.Convert.ToInt32(GetSettingValue(SettingStrings.defaultChargeKindId, "1"))
            Dim entDuesKind As Core.Access.DuesKind = Core.Access.DuesKinds.GetDuesKind(intDuesKindId, lstCon.ConnectionString)

            'Enable Seasonal Formula 
            If tsSeasonalCharge.IsOn Then
                Core.Access.Settings.SetSettingValue(SettingStrings.IsWinterPeriod, SettingStrings.valueTrue, currentUser, lstCon.ConnectionString)
                ' Only the default title is renamed, so a title the user changed stays as it is.
                If entDuesKind.Title = SettingStrings.defaultChargekindTitle Then
                    entDuesKind.Title = "هزینه فصل زمستان"
                    Core.Access.DuesKinds.Update(entDuesKind, currentUser, lstCon.ConnectionString)
                End If
            Else
                Core.Access.Settings.SetSettingValue(SettingStrings.IsWinterPeriod, SettingStrings.valueFalse, currentUser, lstCon.ConnectionString)
                ' Reverts only the exact winter title, so switching winter on and then off
                ' restores the default title.
                If entDuesKind.Title = "هزینه فصل زمستان" Then
                    entDuesKind.Title = SettingStrings.defaultChargekindTitle
                    Core.Access.DuesKinds.Update(entDuesKind, currentUser, lstCon.ConnectionString)
                End If
            End If

            If tsUseHijriMonth.IsOn Then
                Core.Access.Settings.SetSettingValue(SettingStrings.UseHijriSolarMonth, SettingStrings.valueTrue, currentUser, lstCon.ConnectionString)
            Else
                Core.Access.Settings.SetSettingValue(SettingStrings.UseHijriSolarMonth, SettingStrings.valueFalse, currentUser, lstCon.ConnectionString)
            End If


            ' Re-read only after every SetSettingValue above, so the values assigned include this
            ' save's changes.
            A.l.LastReadSettings = Core.Access.Settings.GetAllSettingValues(lstCon.ConnectionString)

            lblMessage.Text = "تعرفه برای " & GroupSelector1.GetSelectedGroupName() & " با موفقیت ثبت شد:"
            FlyoutPanel1.ShowPopup()

        Catch ex As Exception
            ' Any failure in conversion or saving ends here; writes that finished before the
            ' failure are not undone.
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(errTryAgain, errDescription, ex.Message), errText, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub TrackBarChargeRegDay_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarChargeRegDay.EditValueChanged
        ' At 30 days only the current-month cost type can be chosen; at any other stop only the
        ' past-month type. For example, 15 selects index 0.
        If TrackBarChargeRegDay.EditValue = 30 Then
            rdgrpCostType.Properties.Items(0).Enabled = False
            rdgrpCostType.Properties.Items(1).Enabled = True
            rdgrpCostType.SelectedIndex = 1
        Else
            rdgrpCostType.Properties.Items(0).Enabled = True
            rdgrpCostType.Properties.Items(1).Enabled = False
            rdgrpCostType.SelectedIndex = 0
        End If

        ' Turning Hijri off raises its Toggled handler, which re-enables share-of-costs; the block
        ' below runs afterwards and decides its final state.
        If TrackBarChargeRegDay.EditValue > 0 Then
            tsUseHijriMonth.IsOn = False
        End If

        ' Only stops 0 and 30 allow share-of-costs and the residence start date. At 15, for
        ' example, both are cleared and disabled.
        If TrackBarChargeRegDay.EditValue <> 0 And TrackBarChargeRegDay.EditValue <> 30 Then
            chkUseCosts.Checked = False
            chkUseCosts.Enabled = False
            lciUseResidenceStartDate.Enabled = False
            chkUseResidenceRecords.Checked = False
        Else
            chkUseCosts.Enabled = True
            lciUseResidenceStartDate.Enabled = True
        End If
    End Sub

    Private Sub btnResidenceStartDateTip_Click(sender As Object, e As EventArgs) Handles btnResidenceStartDateTip.Click
        DevExpress.XtraEditors.XtraMessageBox.Show("اگر تاریخ شروع سکونت شخص در واحد مشخص باشد، بر اساس آن شارژ ماهانه او نیز محاسبه میگردد. " + vbNewLine + _
                                    "در صورت عدم وجود تاریخ شروع سکونت برای اشخاص، تاریخ اولین شارژ برای آنها به عنوان تاریخ شروع سکونت در نظر گرفته میشود و شارژ آن ماه به صورت کامل اعمال میگردد.", "فایده میزان شارژ بر اساس تاریخ شروع سکونت", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
    End Sub

    Private Sub tsUseHijriMonth_Toggled(sender As Object, e As EventArgs) Handles tsUseHijriMonth.Toggled
        If tsUseHijriMonth.IsOn Then
            ' Setting 0 runs EditValueChanged first, and that handler enables share-of-costs, so
            ' the two lines after it must come later to leave it cleared and disabled.
            TrackBarChargeRegDay.EditValue = 0
            chkUseCosts.Checked = False
            chkUseCosts.Enabled = False
        Else
            chkUseCosts.Enabled = True
        End If
    End Sub

    Private Sub TrackBarChargeRegDay_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles TrackBarChargeRegDay.EditValueChanging
        Dim ctl As DevExpress.XtraEditors.TrackBarControl = TryCast(sender, DevExpress.XtraEditors.TrackBarControl)
        ' Snaps the new value to the nearest multiple of 5 before it is applied: remainders 1 and
        ' 2 round down, 3 and 4 round up. For example, 12 becomes 10, 13 becomes 15 and 28 becomes
        ' 30. A negative value gives a negative remainder, matches no case and is left unchanged.
        Dim i As Integer = Convert.ToInt32(e.NewValue)
        Select Case (i Mod 5)
            Case 1

                e.NewValue = (i - 1)
                Exit Select
            Case 2

                e.NewValue = (i - 2)
                Exit Select
            Case 3

                e.NewValue = (i + 2)
                Exit Select
            Case 4

                e.NewValue = (i + 1)
                Exit Select
        End Select
    End Sub

    Private Sub GridViewUnitAssets_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles GridViewUnitAssets.InitNewRow
        ' New asset rows start with 0 in the threshold column instead of an empty cell.
        GridViewUnitAssets.SetRowCellValue(e.RowHandle, colMoreThanToApply, 0)
    End Sub

    ''' <summary>
    ''' Runs on every group change and again after each save.
    ''' </summary>
    Private Sub LoadUnitsChargesConfig() Handles GroupSelector1.EditValueChanged

        Dim intCurrentGroupId As Integer = GroupSelector1.EditValue
        btnSaveChanges.Enabled = True
        XtraTabControl1.Enabled = True

        Try
            Dim ent As Zenrerix.Core.Access.MonthlyChargeFormulaSettings = Core.Access.MonthlyChargeFormula.GetFormula(intCurrentGroupId, lstCon.ConnectionString)

            chkUseConstCharge.Checked = ent.ConstantChargeOn
            ' Numeric amounts go into the text boxes through implicit conversion to string; the
            ' save button converts them back with CDbl.
            txtConstChargeValue.Text = ent.ConstantChargeAmount

            chkUseCosts.Checked = ent.UnitPortionOfCostsOn
            chkUsePersonsCount.Checked = ent.NumberOfPeopleBasedOn
            txtPersonsCountValue.Text = ent.NumberOfPeopleBasedAmount
            chkMorePerson.Checked = ent.NumberOfPeopleBasedCalculateForMinOn
            spnMorePerson.Value = ent.NumberOfPeopleBasedCalculateForMinNumber
            chkUseMetrazh.Checked = ent.MeterBasedOn
            txtMetrazhValue.Text = ent.MeterBasedAmount
            chkMoreMetrazh.Checked = ent.MeterBasedCalculateForMinOn
            spnMoreMetrazh.Value = ent.MeterBasedCalculateForMinNumber
            chkUseUnitDefaultChargeAmount.Checked = ent.UseSpecifiedChargeAmountForUnits
            chkAddUnitCode.Checked = ent.AddingUnitCodeToMonthlyChargeAmount
            chkUseRounding.Checked = ent.Rounding
            txtRoundValue.Text = ent.RoundingAmount
            chkUseStage.Checked = ent.FloorBasedOn
            txtStageValue.Text = ent.FloorBasedAmount

            If ent.FloorBasedAmountMultiplyFloorCoefficient Then
                rdgrpStageType.SelectedIndex = 1
            Else
                rdgrpStageType.SelectedIndex = 0
            End If

            chkZaribxPerson.Checked = ent.FloorBasedAmountMultiplyNumberOfPeople
            chkZaribxMetrazh.Checked = ent.FloorBasedAmountMultiplyMeter
            chkEmptyUnit.Checked = ent.EmptyUnitsChargeOn
            txtEmptyUnit.Text = ent.EmptyUnitsChargeConstantAmount
            txtMetrazhValue4EmptyUnits.Text = ent.EmptyUnitsChargePerMeterAmount

            ' Keeps the reference so the grid's edits stay in the table that the save button
            ' passes to SetFormula.
            unitAssetsTable = ent.UnitAssets

            Me.grdUnitAssets.DataSource = unitAssetsTable
            ' While the winter option, the Hijri month option or a middle trackbar stop is on,
            ' share-of-costs stays off even if the stored formula has it on.
            If tsSeasonalCharge.IsOn OrElse tsUseHijriMonth.IsOn OrElse (TrackBarChargeRegDay.Value <> 0 AndAlso TrackBarChargeRegDay.Value <> 30) Then
                chkUseCosts.Checked = False
            End If


        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(errTryAgain, errDescription, ex.Message), errText, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' Runs whether loading worked or failed, leaving the connection closed after every
            ' reload.
            lstCon.Close()
        End Try
    End Sub

    Private Sub chkUseResidenceRecords_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseResidenceRecords.CheckedChanged
        If chkUseResidenceRecords.Checked Then
            ' Shows the tip whenever the box becomes checked, including when Load sets it from the
            ' stored setting.
            btnResidenceStartDateTip.PerformClick()
        End If
    End Sub

    Private Sub tsSeasonalCharge_Toggled(sender As Object, e As EventArgs) Handles tsSeasonalCharge.Toggled
        If tsSeasonalCharge.IsOn Then
            ' Winter mode forces the trackbar to 0 and clears and disables Hijri, share-of-costs
            ' and residence records.
            TrackBarChargeRegDay.EditValue = 0
            lciChargeRegDay.Enabled = False
            tsUseHijriMonth.IsOn = False
            lciHijriMonth.Enabled = False
            chkUseCosts.Checked = False
            chkUseCosts.Enabled = False
            chkUseResidenceRecords.Checked = False
            lciUseResidenceStartDate.Enabled = False
        Else
            lciChargeRegDay.Enabled = True
            lciHijriMonth.Enabled = True
            chkUseCosts.Enabled = True
            ' Called directly with Nothing arguments, which the handler does not use, to reapply
            ' the rules for the current trackbar stop. For example, at 15 share-of-costs stays
            ' disabled even though it was just enabled.
            TrackBarChargeRegDay_EditValueChanged(Nothing, Nothing)
        End If
    End Sub

    Private Sub chkMoreMetrazh_CheckedChanged(sender As Object, e As EventArgs) Handles chkMoreMetrazh.CheckedChanged
        ' The minimum-area spin can only be edited while its option is checked, like the
        ' minimum-persons spin above.
        spnMoreMetrazh.Enabled = chkMoreMetrazh.Checked
    End Sub
End Class
