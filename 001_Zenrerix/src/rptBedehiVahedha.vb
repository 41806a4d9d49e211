' Queries unit debts with user-chosen filters, shows them in a grid, and turns the grid into a
' printed report, a grid printout or an Excel file. btnCreateReport_Click reads the filter
' controls, calls Reporting.UnitsDebitReport and binds the returned table. Nearly every
' filter-change handler calls ClearGrid, so the grid never shows rows from older filters. All
' output paths read from grdviewResult rather than the database, so a search must run first. Load
' restores saved checkbox choices while normailizingControls mutes their save handlers, and
' FormClosing stores the window size in the registry.
Imports Zenrerix.Core
Imports Zenrerix.Core.Access
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Zenrerix.Reports
Imports Microsoft.Win32
Imports System.IO

Public Class rptBedehiVahedha

    ''' <summary>
    ''' Starts True so the CheckedChanged handlers exit early while Load sets checkboxes from stored
    ''' settings; otherwise restoring a value would write it straight back and clear the grid. Load
    ''' sets it False as its last step, and from then on user clicks are persisted.
    ''' </summary>
    Private normailizingControls As Boolean = True

#Region "Tools"

    ''' <summary>
    ''' Builds a typed dataset from what the grid currently shows and opens it in a report preview.
    ''' If the grid was cleared by a filter change, DataRowCount is 0 and the report gets only its
    ''' header row.
    ''' </summary>
    Private Sub DoCreateReport()
        Dim frm As New WaitDialogForm("لطفا صبر کنید", "در حال پردازش اطلاعات")

        Try
            ' The dataset gets exactly one header row in DebitListTable, with logo, complex name,
            ' title and period, plus one DebitDetailsTable row per grid data row.
            Dim ds As New GozareshBedehiVahedhaDataSet
            Dim row As DataRow = ds.Tables("DebitListTable").NewRow()
            ' The logo is optional: with no file the column is never set, and a read error sets it
            ' to Nothing instead of aborting the report.
            If File.Exists(ApplicationDataPath & "Logo.jpg") Then
                Try
                    row("Logo") = File.ReadAllBytes(ApplicationDataPath & "Logo.jpg")
                Catch ex As Exception
                    row("Logo") = Nothing
                End Try
            End If
            row("ComplexName") = GetCachedSettingValue("ComplexNameSetting", "")

            Dim groupName As String = ""
            ' A group name is added only when the selector's value is above 1, and " - " separates
            ' it from the description on the title line.
            If GroupSelector1.EditValue > 1 Then groupName = GroupSelector1.GetSelectedGroupName() & " - "

            ' The description lists the dues kinds, the date range, and a clause for each ticked
            ' threshold. The same text is rebuilt in BarButtonItemPrintGrid_ItemClick, so a change
            ' here usually belongs there too.
            Dim description As String = ""
            description = "نوع بدهی: " & MultiDuesKindSelector1.GetSelectedItemsAsText()
            description += " از تاریخ " + PersianDatePickerFromDate.PersianText.Text
            description += " تا تاریخ "
            description += PersianDatePickerEndDate.PersianText.Text
            If chkMoreThanMonthlyCharge.Checked Then
                description += String.Format("، با مهلت پرداخت جاری بیش از {0} روز", spnMoreThanJariDues.EditValue)
            End If

            If chkMoreThanOmraniDues.Checked Then
                description += String.Format("، با مهلت پرداخت عمرانی بیش از {0} روز", spnMoreThanOmraniDues.EditValue)
            End If

            If chkMoreThanOtherDues.Checked Then
                description += String.Format("، با مهلت پرداخت سایر (همگام) بیش از {0} روز", spnMoreThanOtherDues.EditValue)
            End If

            If chkMoreThanDuesAmount.Checked And txtMoreThanDuesAmount.EditValue > 0 Then
                description += String.Format("، با بدهی کل بیش از {0} تومان", Convert.ToDouble(txtMoreThanDuesAmount.EditValue))
            End If

            If chkLessThanDuesAmount.Checked And txtLessThanDuesAmount.EditValue > 0 Then
                description += String.Format("، با بدهی کل کمتر از {0} تومان", Convert.ToDouble(txtLessThanDuesAmount.EditValue))
            End If

            ' cmbUnits values 1, 2 and 3 pick the title prefix. Any other value leaves DebitList
            ' unset on the header row.
            Select Case cmbUnits.EditValue
                Case 1
                    row("DebitList") = String.Format(NotTsafieShodeUnitsString & " {0}" & vbCrLf & "{1}", groupName, description)
                Case 2
                    row("DebitList") = String.Format(TsafieShodeUnitsString & " {0}" & vbCrLf & "{1}", groupName, description)
                Case 3
                    row("DebitList") = String.Format(PositiveUnitsString & " {0}" & vbCrLf & "{1}", groupName, description)
            End Select
            row("Period") = String.Format("از {0} تا {1}", PersianDatePickerFromDate.PersianText.Text, PersianDatePickerEndDate.PersianText.Text)
            row("PrintDate") = PersianTools.GetPersianDateTime(Now)
            ds.Tables("DebitListTable").Rows.Add(row)

            ' Row handles 0 to DataRowCount-1 are the view's data rows in their current sort
            ' order, so the report follows the grid's sorting and filtering. Text columns are
            ' copied as display text and amounts as raw values.
            For i As Integer = 0 To grdviewResult.DataRowCount - 1
                frm.Caption = "لطفا صبر کنید"
                row = ds.Tables("DebitDetailsTable").NewRow()
                row("گروه") = grdviewResult.GetRowCellDisplayText(i, colGroup)
                row("واحد") = grdviewResult.GetRowCellDisplayText(i, colUnit)
                row("OwnerTenantTitle") = grdviewResult.GetRowCellDisplayText(i, colOwnerTenant)
                row("مشخصات") = grdviewResult.GetRowCellDisplayText(i, colPersonName)
                row("TotalDebit") = grdviewResult.GetRowCellValue(i, colDebitAmount)
                row("ماهیانه") = grdviewResult.GetRowCellValue(i, colDebitAmountCurrentMonth)
                row("JariAmount") = grdviewResult.GetRowCellValue(i, colJariDebit)
                ' Both operands were just copied from the grid row, so this is the monthly amount
                ' plus the current amount for the same unit.
                row("MonthlyAndJari") = row("ماهیانه") + row("JariAmount")
                row("OmraniAmount") = grdviewResult.GetRowCellValue(i, colOmraniDebit)
                row("OtherAmount") = grdviewResult.GetRowCellValue(i, colOtherDebit)
                ' Credit and payable amounts are copied only when the cell is not DBNull;
                ' otherwise the new row keeps its column default.
                If Not IsDBNull(grdviewResult.GetRowCellValue(i, colPersonCredit)) Then
                    row("PersonCredit") = grdviewResult.GetRowCellValue(i, colPersonCredit)
                End If
                ' The detail text is blanked rather than omitted when details are off, so the
                ' report layout can still bind the column.
                If chkShowDetails.Checked Then
                    row("DebitDetailsText") = grdviewResult.GetRowCellDisplayText(i, colDebitList)
                Else
                    row("DebitDetailsText") = ""
                End If
                If Not IsDBNull(grdviewResult.GetRowCellValue(i, colToPay)) Then
                    row("قابل پرداخت") = grdviewResult.GetRowCellValue(i, colToPay)
                End If
                ds.Tables("DebitDetailsTable").Rows.Add(row)
            Next

            Dim report As GozareshBedehiVahedha
            ' A setting value of "0" loads a report layout from the configured file path and casts
            ' it to GozareshBedehiVahedha. A file that is missing or of another type throws, and
            ' the catch below reports it.
            If A.l.SettingValue("UseCustomDebitReport", "-1") = "0" Then
                report = CType(XtraReport.FromFile(A.l.SettingValue("CustomDebitReportPath", ""), True), GozareshBedehiVahedha)
            Else
                report = New GozareshBedehiVahedha
            End If
            report.DataSource = ds
            Dim printTool As New ReportPrintTool(report)
            printTool.Report.CreateDocument(False)
            ' The wait dialog is hidden before the modal preview opens so it does not sit over it,
            ' then closed after the Try block on both the success and error paths.
            frm.Hide()
            printTool.ShowPreviewDialog()
        Catch ex As Exception
            frm.Hide()
            Dim res As DialogResult = XtraMessageBox.Show(String.Format(MessageErrorToolString, "ایجاد گزارش", ex.Message), MessageErrorTitleString, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        frm.Close()

    End Sub

#End Region

#Region "Form's events"

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the search. Each optional filter falls back to a default value when its checkbox is
    ''' unticked, and the controls are read only at this moment.
    ''' </summary>
    Private Sub btnCreateReport_Click(sender As Object, e As EventArgs) Handles btnCreateReport.Click
        Dim frm = New WaitDialogForm("لطفا صبر کنید", "در حال انجام عملیات مورد نظر")

        Try
            ' Day thresholds default to -1 when unticked. CType to Integer rounds a fractional
            ' spin value with banker's rounding, for example 2.5 becomes 2.
            Dim minimumCreditDate As Integer = -1
            If chkMoreThanMonthlyCharge.Checked Then
                minimumCreditDate = CType(spnMoreThanJariDues.EditValue, Integer)
            End If
            Dim minimumOmraniCreditDate As Integer = -1
            If chkMoreThanOmraniDues.Checked Then
                minimumOmraniCreditDate = CType(spnMoreThanOmraniDues.EditValue, Integer)
            End If
            Dim minimumOtherCreditDate As Integer = -1
            If chkMoreThanOtherDues.Checked Then
                minimumOtherCreditDate = CType(spnMoreThanOtherDues.EditValue, Integer)
            End If

            ' Amount bounds default to 0 and Double.MaxValue when unticked. The minimum is cast to
            ' Integer but the maximum stays Double.
            Dim minimumCreditAmount As Integer = 0
            If chkMoreThanDuesAmount.Checked Then
                minimumCreditAmount = CType(txtMoreThanDuesAmount.EditValue, Integer)
            End If
            Dim maximumCreditAmount As Double = Double.MaxValue
            If chkLessThanDuesAmount.Checked Then
                maximumCreditAmount = CType(txtLessThanDuesAmount.EditValue, Double)
            End If
            Dim startDate As String = PersianDatePickerFromDate.PersianText.Text
            Dim endDate As String = PersianDatePickerEndDate.PersianText.Text
            Dim selectedItems As MultiDuesKindSelectedItems = MultiDuesKindSelector1.GetSelectedItems()
            ' Dates go in as the pickers' Persian text, and cmbUnits' value is cast to UnitStatus,
            ' so its items must hold values of that enumeration.
            Dim dtParam As DataTable = Zenrerix.Core.Access.Reporting.UnitsDebitReport(CType(cmbUnits.EditValue, Zenrerix.Core.UnitStatus), GroupSelector1.EditValue, startDate, endDate, minimumCreditDate, minimumOmraniCreditDate, minimumOtherCreditDate, minimumCreditAmount, maximumCreditAmount, "ایجاد گزارش", chkOnlyResidents.Checked, chkShowPoneNumber.Checked, selectedItems.SelectedDuesTypes, selectedItems.SelectedDuesKinds, chkWithOwnerTenantIfHasCredit.Checked, LOC.ConnectionString)
            grdResult.DataSource = dtParam
            ' BestFitColumns runs after binding so widths fit the new data.
            grdviewResult.BestFitColumns()
        Catch ex As Exception
            frm.Hide()
            Dim res As DialogResult = XtraMessageBox.Show(String.Format(MessageErrorToolString, "ایجاد گزارش", ex.Message), MessageErrorTitleString, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        frm.Close()

    End Sub

    Private Sub rptBedehiVahedha_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Saves either "max" or "width,height" under HKCU\Software\Zenrerix. CreateSubKey opens the
        ' key if it already exists.
        If Me.WindowState = FormWindowState.Maximized Then
            Dim rk As RegistryKey
            rk = Registry.CurrentUser.CreateSubKey("Software\Zenrerix")
            rk.SetValue(FormSizeSettingKey, "max")
            rk.Close()
        Else
            Dim rk As RegistryKey
            rk = Registry.CurrentUser.CreateSubKey("Software\Zenrerix")
            rk.SetValue(FormSizeSettingKey, String.Format("{0},{1}", Me.Width, Me.Height))
            rk.Close()
        End If
    End Sub

    ''' <summary>
    ''' Order matters: the group and dues selectors load first, then saved choices are applied, and
    ''' only then is normailizingControls cleared.
    ''' </summary>
    Private Sub rptBedehiVahedha_Load(sender As Object, e As EventArgs) Handles Me.Load
        GroupSelector1.LoadData(True, True, 0, False)
        ' With a single group the group picker is hidden and the grid is ungrouped, because
        ' grouping by one value adds nothing.
        If GroupSelector1.GetGroupsCount = 1 Then
            lciGroups.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            colGroup.Visible = False
            colGroup.GroupIndex = -1
        End If
        ' Fills the image-combo repository with every group's Id and Name, so cells using this
        ' editor show names instead of numeric Ids.
        Dim l As List(Of Group) = Zenrerix.Core.Access.Groups.GetGroups(LOC.ConnectionString, 0)
        For i As Integer = 0 To l.Count - 1
            Dim x As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
            x.Description = l(i).Name
            x.Value = l(i).Id
            RepositoryItemImageComboBoxGroup.Items.Add(x)
        Next
        MultiDuesKindSelector1.LoadDuesKinds()

        ' Each stored flag is "1" for ticked; any other value, including a missing setting with
        ' its default, leaves the box unticked. Show-details defaults to "1", the others to "0".
        Dim s As String
        s = GetCachedSettingValue("UnitsDebitReportShowPhone", "0")
        s = GetCachedSettingValue(ShowPoneNumberSettingKey, "0")
        If s = "1" Then
            chkShowPoneNumber.Checked = True
        Else
            chkShowPoneNumber.Checked = False
        End If

        s = GetCachedSettingValue(ShowOnlyResidentSettingKey, "0")
        If s = "1" Then
            chkOnlyResidents.Checked = True
        Else
            chkOnlyResidents.Checked = False
        End If

        s = GetCachedSettingValue(ShowDetailsSettingKey, "1")
        If s = "1" Then
            chkShowDetails.Checked = True
        Else
            chkShowDetails.Checked = False
        End If

        ' The threshold editors start disabled. Each checkbox handler later ties its editor's
        ' Enabled to its Checked.
        lciMoreThanMonthlyCharge.Enabled = False
        lciMoreThanOmraniDues.Enabled = False
        lciMoreThanOtherDues.Enabled = False
        lciMoreThanDuesAmount.Enabled = False
        lciLessThanDuesAmount.Enabled = False

        ' When this setting is "1", only the caption of the monthly-charge threshold item changes;
        ' the query is unaffected.
        s = GetCachedSettingValue(ChargedUnitsReportDatePeriodSettingKey, "0")
        If s = "1" Then
            lciMoreThanMonthlyCharge.Text = "جاری/ماهیانه"
        End If

        ' The start date is set to the earliest transaction date and then snapped to the first day
        ' of that year, for example 1398/05/12 becomes 1398/01/01.
        PersianDatePickerFromDate.PersianText.Text = Database.GetMinimumTransactionDate(PersianDatePickerEndDate.PersianText.Text, LOC)
        ' Substring needs at least 4 characters in the date text, or it throws.
        PersianDatePickerFromDate.PersianText.Text = String.Format("{0}/01/01", PersianDatePickerFromDate.PersianText.Text.Substring(0, 4))

        normailizingControls = False

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Saves the choice as a user setting, reloads SettingsTable from the database so later reads
    ''' see it, and clears the grid because the query takes this flag.
    ''' </summary>
    Private Sub chkShowPhoneNumber_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowPoneNumber.CheckedChanged
        If normailizingControls Then Exit Sub
        If chkShowPoneNumber.Checked Then
            Settings.SetSettingValue(ShowPoneNumberSettingKey, "1", UserSettingValuesKind, LOC.ConnectionString)
        Else
            Settings.SetSettingValue(ShowPoneNumberSettingKey, "0", UserSettingValuesKind, LOC.ConnectionString)
        End If
        SettingsTable = Settings.GetAllSettingValues(LOC.ConnectionString)
        ClearGrid()
    End Sub

    ''' <summary>
    ''' Same save-and-reload pattern as the phone option; the flag is passed to UnitsDebitReport, so
    ''' the grid is cleared.
    ''' </summary>
    Private Sub chkShowOnlyResidents_CheckedChanged(sender As Object, e As EventArgs) Handles chkOnlyResidents.CheckedChanged
        If normailizingControls Then Exit Sub

        If chkOnlyResidents.Checked Then
            Settings.SetSettingValue(ShowOnlyResidentSettingKey, "1", UserSettingValuesKind, LOC.ConnectionString)
        Else
            Settings.SetSettingValue(ShowOnlyResidentSettingKey, "0", UserSettingValuesKind, LOC.ConnectionString)
        End If
        SettingsTable = Settings.GetAllSettingValues(LOC.ConnectionString)
        ClearGrid()

    End Sub

    ''' <summary>
    ''' Saves and reloads like the other options but does not clear the grid, because show-details
    ''' is read only when output is produced.
    ''' </summary>
    Private Sub chkShowDetails_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowDetails.CheckedChanged
        If normailizingControls Then Exit Sub

        If chkShowDetails.Checked Then
            Settings.SetSettingValue(ShowDetailsSettingKey, "1", UserSettingValuesKind, LOC.ConnectionString)
        Else
            Settings.SetSettingValue(ShowDetailsSettingKey, "0", UserSettingValuesKind, LOC.ConnectionString)
        End If
        SettingsTable = Settings.GetAllSettingValues(LOC.ConnectionString)
    End Sub

    Private Sub cmbTypeReports_EditValueChanged(sender As Object, e As EventArgs)
        ClearGrid()
    End Sub

    ''' <summary>
    ''' The threshold editors follow their checkboxes, and any change clears the grid because the
    ''' amount or day bound sent to the query changes.
    ''' </summary>
    Private Sub chkMoreThanCharge_CheckedChanged(sender As Object, e As EventArgs) Handles chkMoreThanMonthlyCharge.CheckedChanged
        lciMoreThanMonthlyCharge.Enabled = chkMoreThanMonthlyCharge.Checked
        ClearGrid()
    End Sub

    Private Sub chkMoreThanDuesAmount_CheckedChanged(sender As Object, e As EventArgs) Handles chkMoreThanDuesAmount.CheckedChanged
        lciMoreThanDuesAmount.Enabled = chkMoreThanDuesAmount.Checked
        ClearGrid()
    End Sub

    ''' <summary>
    ''' Unbinding the grid forces a new search before any printout, so output cannot mix new filters
    ''' with old rows.
    ''' </summary>
    Private Sub ClearGrid()
        grdResult.DataSource = Nothing
    End Sub

    Private Sub cmbUnits_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbUnits.SelectedIndexChanged
        ClearGrid()
    End Sub

    Private Sub PersianDatePickerEndDate_DateChanged(sender As Object, e As EventArgs) Handles PersianDatePickerEndDate.DateChanged, PersianDatePickerFromDate.DateChanged
        ClearGrid()
    End Sub

    Private Sub spnMoreThanJariDues_EditValueChanged(sender As Object, e As EventArgs) Handles spnMoreThanJariDues.EditValueChanged
        ClearGrid()
    End Sub

    Private Sub spnMoreThanOmraniDues_EditValueChanged(sender As Object, e As EventArgs) Handles spnMoreThanOmraniDues.EditValueChanged, spnMoreThanOtherDues.EditValueChanged
        ClearGrid()
    End Sub

    Private Sub txtMoreThanDuesAmount_EditValueChanged(sender As Object, e As EventArgs) Handles txtMoreThanDuesAmount.EditValueChanged
        ClearGrid()
    End Sub

    Private Sub txtMoreThanDuesAmount_KeyUp(sender As Object, e As EventArgs)
    End Sub

    Private Sub chkLessThanDuesAmount_CheckedChanged(sender As Object, e As EventArgs) Handles chkLessThanDuesAmount.CheckedChanged
        lciLessThanDuesAmount.Enabled = chkLessThanDuesAmount.Checked
        ClearGrid()
    End Sub

    Private Sub txtLessThanDuesAmount_EditValueChanged(sender As Object, e As EventArgs) Handles txtLessThanDuesAmount.EditValueChanged
        ClearGrid()
    End Sub

    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        ClearGrid()
    End Sub

    Private Sub MultiDuesKindSelector1_SelectedKindsChanged(sender As Object, e As EventArgs)
        ClearGrid()
    End Sub

    Private Sub chkMoreThanOtherDues_CheckedChanged(sender As Object, e As EventArgs) Handles chkMoreThanOtherDues.CheckedChanged
        lciMoreThanOtherDues.Enabled = chkMoreThanOtherDues.Checked
        ClearGrid()
    End Sub

    Private Sub chkMoreThanOmraniDues_CheckedChanged(sender As Object, e As EventArgs) Handles chkMoreThanOmraniDues.CheckedChanged
        lciMoreThanOmraniDues.Enabled = chkMoreThanOmraniDues.Checked
        ClearGrid()
    End Sub

    ''' <summary>
    ''' Rewrites the stored owner/tenant code of each styled cell with its display string by writing
    ''' it back into the row. Values matching none of the four codes are left unchanged.
    ''' </summary>
    Private Sub grdviewResult_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles grdviewResult.RowCellStyle

        If e.Column.FieldName = "OwnerTenant" Then
            Select Case e.CellValue
                Case OwnerColumnString_Owner
                    grdviewResult.SetRowCellValue(e.RowHandle, e.Column, OwnerColumnStringDisplayed_Owner)
                Case OwnerColumnString_Tenant
                    grdviewResult.SetRowCellValue(e.RowHandle, e.Column, OwnerColumnStringDisplayed_Tenant)
                Case OwnerColumnString_OwnerWithoutTenant
                    grdviewResult.SetRowCellValue(e.RowHandle, e.Column, OwnerColumnStringDisplayed_OwnerWithoutTenant)
                Case OwnerColumnString_OwnerFromTenant
                    grdviewResult.SetRowCellValue(e.RowHandle, e.Column, OwnerColumnStringDisplayed_OwnerFromTenant)
            End Select

        End If
    End Sub

    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        DoCreateReport()
    End Sub

    ''' <summary>
    ''' Prints the grid through ExporGridVie2Excel with a title and description built from the
    ''' filters. The detail column is capped at 350 pixels and hidden when details are off, then
    ''' restored afterwards.
    ''' </summary>
    Private Sub BarButtonItemPrintGrid_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemPrintGrid.ItemClick
        colDebitList.MaxWidth = 350
        ' The index is saved because hiding a column drops its position; setting Visible back
        ' alone would not return it to its old place.
        Dim oldDebitListIndex As Integer = colDebitList.VisibleIndex
        If chkShowDetails.Checked = False Then
            colDebitList.Visible = False
        End If
        Dim headerGrid As String = "لیست نحوه محاسبه"
        ' This test uses "> 0", while DoCreateReport uses "> 1" for the same selector.
        If GroupSelector1.EditValue > 0 Then
            headerGrid &= " در گروه " & GroupSelector1.GetSelectedGroupName()
        End If
        Dim description As String = ""
        description = "نوع بدهی: " & MultiDuesKindSelector1.GetSelectedItemsAsText()
        If Not chkShowDetails.Checked Then description += "ایجاد گزارش"
        description += " از تاریخ " + PersianDatePickerFromDate.PersianText.Text
        description += " تا تاریخ "
        description += PersianDatePickerEndDate.PersianText.Text
        If chkMoreThanMonthlyCharge.Checked Then
            description += String.Format("، با مهلت پرداخت جاری بیش از {0} روز", spnMoreThanJariDues.EditValue)
        End If

        If chkMoreThanOmraniDues.Checked Then
            description += String.Format("، با مهلت پرداخت عمرانی بیش از {0} روز", spnMoreThanOmraniDues.EditValue)
        End If

        If chkMoreThanOtherDues.Checked Then
            description += String.Format("، با مهلت پرداخت سایر (همگام) بیش از {0} روز", spnMoreThanOtherDues.EditValue)
        End If

        If chkMoreThanDuesAmount.Checked And txtMoreThanDuesAmount.EditValue > 0 Then
            description += String.Format("، با بدهی کل بیش از {0} تومان", Convert.ToDouble(txtMoreThanDuesAmount.EditValue))
        End If

        If chkLessThanDuesAmount.Checked And txtLessThanDuesAmount.EditValue > 0 Then
            description += String.Format("، با بدهی کل کمتر از {0} تومان", Convert.ToDouble(txtLessThanDuesAmount.EditValue))
        End If

        ' description always holds at least the dues-kind prefix at this point, so this prefix is
        ' always added.
        If description.Length > 0 Then
            description = "ایجاد گزارش" + description
        End If

        ' As in DoCreateReport, only cmbUnits values 1 to 3 produce output; any other value skips
        ' the export, and the column is still restored below.
        Select Case cmbUnits.EditValue
            Case 1
                ExporGridVie2Excel(grdResult, String.Format(NotTsafieShodeUnitsString & " {0} {1}", headerGrid, description), 100, chkShowDetails.Checked)
            Case 2
                ExporGridVie2Excel(grdResult, String.Format(TsafieShodeUnitsString & " {0} {1}", headerGrid, description), 100, chkShowDetails.Checked)
            Case 3
                ExporGridVie2Excel(grdResult, String.Format(PositiveUnitsString & " {0} {1}", headerGrid, description), 100, chkShowDetails.Checked)
        End Select

        If Not chkShowDetails.Checked Then
            colDebitList.Visible = True
            colDebitList.VisibleIndex = oldDebitListIndex

        End If
        ' A MaxWidth of 0 removes the temporary 350-pixel cap, so the column sizes freely on
        ' screen again.
        colDebitList.MaxWidth = 0

    End Sub

    ''' <summary>
    ''' Exports the grid as shown to the chosen .xlsx path. The detail column is not hidden here,
    ''' whatever show-details is set to.
    ''' </summary>
    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub


#End Region


End Class
