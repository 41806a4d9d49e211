' Lets the user pick cost types and kinds and a Persian date range, computes each unit's cost
' share through CostDivisionByParameter.GetPortions, and shows the rows in a grid that can be
' printed or exported to Excel. Load restores four option controls from saved settings while
' isLoading is True. Each option change made after that is written to the settings store, and the
' AllIntialSettingsValues cache is then reloaded. Summary view and grouping by unit switch each
' other off. Closing saves the window size or maximized state in the registry.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access

Public Class rptHazinehSahmeVahedha
    ''' <summary>
    ''' Stays True until Load reaches its end, so the option handlers can tell a restored value from
    ''' a user change.
    ''' </summary>
    Private isLoading As Boolean = True

    Private Sub rptHazinehSahmeVahedha_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        With Me
            ' CreateSubKey opens the key or creates it if missing. The value is stored under the
            ' form's name and holds either the FORMMAXIMIZED marker or the width and height
            ' formatted with FORMSIZEFORMAT.
            Using homeKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(REGISTRYHomeKey)
                If .WindowState = FormWindowState.Maximized Then
                    homeKey.SetValue("rptHazinehSahmeVahedha", FORMMAXIMIZED)
                Else
                    homeKey.SetValue("rptHazinehSahmeVahedha", String.Format(FORMSIZEFORMAT, .Width, .Height))
                End If
            End Using
        End With
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        ' The wait dialog is hidden before an error message so it does not cover the message box,
        ' and it is closed on both the success and the failure path.
        Dim myWaitForm As New DevExpress.Utils.WaitDialogForm(PLEASEWAIT, CALCULATINGSHARES)
        Try
            Dim selectedItems = MultiCostKindSelector1.GetSelectedItems
            Dim portionStartDate = PersianDatePicker1.PersianText.Text
            Dim portionEndDate = PersianDatePicker2.PersianText.Text
            ' The same start and end dates are passed twice. The day count is one more than
            ' GetDaysNumberBetweenTwoDate returns, so a result of 29 sends 30. The group type is
            ' SelectedIndex plus two, so index 0 sends 2 and the default index 3 sends 5.
            Dim data = Zenrerix.Core.Access.CostDivisionByParameter.GetPortions(selectedItems.SelectedCostTypes, selectedItems.SelectedCostKinds, portionStartDate, portionEndDate, portionStartDate, portionEndDate, CInt(PersianTools.GetDaysNumberBetweenTwoDate(portionStartDate, portionEndDate) + 1), PersonType.ShakheseAfradi, chkSameCostsAsOne.Checked, cmbGroupExpensesBy.SelectedIndex + 2, chkShowAsSummary.Checked, tsWithNoCharge.IsOn, DatabaseConnection.ConnectionString)
            grdResult.DataSource = data
            ' Grouping itself is applied by the group-by-unit handler; this only expands the
            ' groups after new data arrives.
            If chkGroupByUnit.Checked Then
                grdviewportions.ExpandAllGroups()
            End If
            grdviewportions.BestFitColumns()
        Catch ex As Exception
            myWaitForm.Hide()
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(ERRORTEMPLATE, MODULENAMES.DISPLAYDATA, ex.Message), FORMT04, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        myWaitForm.Close()
    End Sub

    Private Sub chkSameCostsAsOne_CheckedChanged(sender As Object, e As EventArgs) Handles chkSameCostsAsOne.CheckedChanged
        ' Placed before the isLoading check so the dependent control's state also follows the
        ' value restored during Load.
        lciGroupExpensesBy.Enabled = chkSameCostsAsOne.Checked
        If isLoading Then Exit Sub
        If chkSameCostsAsOne.Checked Then
            Settings.SetSettingValue(CHARGEKINDSUMMERIZED, SettingValue, LastFormKey, DatabaseConnection.ConnectionString)
        Else
            Settings.SetSettingValue(CHARGEKINDSUMMERIZED, SettingValue0, LastFormKey, DatabaseConnection.ConnectionString)
        End If
        ' Reloading the cache lets later GetSettingValue reads see the value just saved.
        AllIntialSettingsValues = Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
    End Sub

    Private Sub cmbGroupExpensesBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGroupExpensesBy.SelectedIndexChanged
        If isLoading Then Exit Sub
        Settings.SetSettingValue(HEADGROUPTYPE, CStr(cmbGroupExpensesBy.SelectedIndex), LastFormKey, DatabaseConnection.ConnectionString)
        AllIntialSettingsValues = Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
    End Sub

    Private Sub chkShowAsSummary_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowAsSummary.CheckedChanged
        If Not isLoading Then
            If chkShowAsSummary.Checked Then
                Settings.SetSettingValue(SHOWASSUMMARY, SettingValue, LastFormKey, DatabaseConnection.ConnectionString)
            Else
                Settings.SetSettingValue(SHOWASSUMMARY, SettingValue0, LastFormKey, DatabaseConnection.ConnectionString)
            End If
            AllIntialSettingsValues = Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
        End If
        ' Clearing the other two boxes raises their own CheckedChanged handlers. Once loading is
        ' over, those handlers save the unchecked state as well.
        If chkShowAsSummary.Checked Then
            chkGroupByUnit.Checked = False
            lciGroupByUnit.Enabled = False
            chkSameCostsAsOne.Checked = False
            lciSameCostsAsOne.Enabled = False
        Else
            lciGroupByUnit.Enabled = True
            lciSameCostsAsOne.Enabled = True
        End If
    End Sub

    Private Sub rptHazinehSahmeVahedha_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            MultiCostKindSelector1.LoadCostKinds(False, False)
            ' The start date becomes one month before the date already shown in the first picker.
            PersianDatePicker1.PersianText.Text = PersianTools.GetPersianDate(PersianTools.GetGregorianDate(PersianDatePicker1.PersianText.Text).AddMonths(-1))
            RepositoryItemSearchLookUpEditUnits.DataSource = Access.Units.GetUnitsWithCommonFields(True, DatabaseConnection.ConnectionString)
            RepositoryItemSearchLookUpEditPersons.DataSource = AllPersons
            ' Saved defaults: merging same costs and summary default to on, grouping by unit
            ' defaults to off. Summary is restored after grouping, so if both were saved as on,
            ' summary wins and clears grouping.
            If GetSettingValue(CHARGEKINDSUMMERIZED, SettingValue) = SettingValue Then
                chkSameCostsAsOne.Checked = True
            End If
            If GetSettingValue(GROUPBYUNIT, SettingValue0) = SettingValue Then
                chkGroupByUnit.Checked = True
            End If
            If GetSettingValue(SHOWASSUMMARY, SettingValue) = SettingValue Then
                chkShowAsSummary.Checked = True
            End If
            ' The index is saved as text by the combo handler; a non-numeric saved value makes
            ' CInt throw, which the Catch below reports.
            cmbGroupExpensesBy.SelectedIndex = CInt(GetSettingValue(HEADGROUPTYPE, "3"))
            isLoading = False
        Catch ex As Exception
            Dim dlgResult As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(ERRORTEMPLATE, MODULENAMES.DISPLAYDATA, ex.Message), FORMT04, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub chkGroupByUnit_CheckedChanged(sender As Object, e As EventArgs) Handles chkGroupByUnit.CheckedChanged
        If Not isLoading Then
            If chkGroupByUnit.Checked Then
                Settings.SetSettingValue(GROUPBYUNIT, SettingValue, LastFormKey, DatabaseConnection.ConnectionString)
            Else
                Settings.SetSettingValue(GROUPBYUNIT, SettingValue0, LastFormKey, DatabaseConnection.ConnectionString)
            End If
            AllIntialSettingsValues = Settings.GetAllSettingValues(DatabaseConnection.ConnectionString)
        End If
        If chkGroupByUnit.Checked Then
            chkShowAsSummary.Checked = False
            lciShowAsSummary.Enabled = False
            ' The rows are grouped by the unit column, and that column is hidden while grouped.
            ' Unchecking removes all grouping and puts the column back at the first position.
            colUnitIdnew.Group()
            colUnitIdnew.Visible = False
        Else
            lciShowAsSummary.Enabled = True
            grdviewportions.ClearGrouping()
            colUnitIdnew.Visible = True
            colUnitIdnew.VisibleIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' When grouping by unit, a page break is inserted after each row that has a footer, so each
    ''' unit's group starts a new page. No break is inserted when e.Y is 0.
    ''' </summary>
    Private Sub grdviewportions_AfterPrintRow(sender As Object, e As DevExpress.XtraGrid.Views.Printing.PrintRowEventArgs) Handles grdviewportions.AfterPrintRow
        If chkGroupByUnit.Checked Then
            If e.HasFooter Then
                If e.Y <> 0 Then
                    e.PS.InsertPageBreak(e.Y)
                End If
            End If
        End If
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        Dim portionStartDate = PersianDatePicker1.PersianText.Text
        Dim portionEndDate = PersianDatePicker2.PersianText.Text
        Dim myHeader As String = ""
        ' With no start date there is no date text. With a start date only, FROMDATEONLY is used;
        ' with both dates, the FROMDATE…TODATE form is used. The cost selection text is always
        ' appended after " - ".
        If portionStartDate <> "" Then
            If portionEndDate = "" Then
                myHeader = FROMDATEONLY & portionStartDate
            Else
                myHeader = FROMDATE & portionStartDate & TODATE & portionEndDate
            End If
        End If
        myHeader = myHeader & " - " & MultiCostKindSelector1.GetSelectedItemsAsText
        PrintGrid(grdResult, PRINTPROPERTIESTITLE & myHeader, 100, False)
    End Sub

    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' The export runs only when the user confirms the save dialog.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then grdResult.ExportToXlsx(SaveFileDialog1.FileName)
    End Sub
End Class
