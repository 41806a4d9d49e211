' Builds a per-unit charge list for a chosen year and month or quarter, and shows it in a grid
' that can be printed or exported to Excel. Each row is one dues record joined with its unit's
' details, the person's residence record, their cost portions and their personal asset charges.
' The Load handler fills the group lists and sets the year and month defaults from the calendar
' settings. btnCreateList_Click reads those controls, fetches the data and builds the module-level
' dt that is bound to grdResult. Changing the month, year or group replaces dt with an empty
' table, so the list has to be built again. The two toggle switches save their state to settings
' only once _LoadingForm is False.
Imports DevExpress.XtraEditors
Imports Microsoft.Win32
Imports Zenrerix.Core
Imports System.Globalization
Imports Zenrerix.Core.Access
Imports Persia

Public Class rptListCharge
    ''' <summary>
    ''' yearmon first holds the fiscal-year caption, then the chosen period as "year/MM", which may
    ''' be moved back one month for cost lookups. ym keeps the period before that move.
    ''' </summary>
    Public yearmon, ym As String
    Dim GroupId As Integer
    Dim dt As DataTable

    Dim useHijriCalendar As Boolean
    ''' <summary>
    ''' Stays True until Load reaches its last step. The Toggled handlers check it, so switches set
    ''' during Load are not written back to settings. If Load throws, it stays True.
    ''' </summary>
    Private _LoadingForm As Boolean = True
    Private Sub rptListCharge_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            If GetSetting("GridColumnCheckbox") = "Show" Then
                grdviewList.OptionsView.ShowAutoFilterRow = True
            Else
                grdviewList.OptionsView.ShowAutoFilterRow = False
            End If
            ' Defaults to 0. It becomes the only entry of lstGroupId in the dues filter, whatever
            ' the group selector shows.
            GroupId = GetSetting("GroupId", 0)
            GroupSelector1.LoadData(True, True, 0, False)
            ' With a single group, every row would show the same group, so the column is hidden.
            If GroupSelector1.GetGroupsCount() = 1 Then
                colGroupId.Visible = False
            End If
            ' Gives the image combo one item per group, so GroupId cells show the group name
            ' instead of the number.
            Dim lstGroups As List(Of Group) = Groups.GetGroups(GetConnection.ConnectionString, 0)
            For i As Integer = 0 To lstGroups.Count - 1
                Dim ItemImage As New DevExpress.XtraEditors.Controls.ImageComboBoxItem
                ItemImage.Description = lstGroups(i).Name
                ItemImage.Value = lstGroups(i).Id
                RepositoryItemImageComboBoxGroup.Items.Add(ItemImage)
            Next
            'Fill Year Mon
            yearmon = "سال مالی"
            ' Today's Persian date with Latin digits. The code below takes the year from its first
            ' four characters and the month from between its slashes, so it expects a "yyyy/MM/dd"
            ' shape.
            Dim todayText As String = PersianWord.ConvertToLatinNumber(PersianTools.GetPersianDate(Now))

            ' A setting value of "Show" selects the Hijri branch below.
            useHijriCalendar = GetSetting("UseGregorianCalendar", "Hide") = "Show"
            If useHijriCalendar Then
                Dim hijriCalendar As New HijriCalendar()
                txtYear.Text = hijriCalendar.GetYear(DateTime.Today)
                ComboBoxEditMonth.Properties.Items.Clear()
                ' Takes every third entry of gstrMonths, starting at 0, giving twelve names. Combo
                ' index 0 to 11 then stands for month 1 to 12.
                ComboBoxEditMonth.Properties.Items.AddRange({ChargeCalculation.gstrMonths(0), ChargeCalculation.gstrMonths(3), ChargeCalculation.gstrMonths(6), ChargeCalculation.gstrMonths(9), ChargeCalculation.gstrMonths(12), ChargeCalculation.gstrMonths(15), ChargeCalculation.gstrMonths(18), ChargeCalculation.gstrMonths(21), ChargeCalculation.gstrMonths(24), ChargeCalculation.gstrMonths(27), ChargeCalculation.gstrMonths(30), ChargeCalculation.gstrMonths(33)})
                ' GetMonth is 1-based and the combo index is 0-based, hence the minus one.
                ComboBoxEditMonth.SelectedIndex = hijriCalendar.GetMonth(DateTime.Today) - 1
            Else
                txtYear.Text = todayText.Substring(0, 4)
                ' With "Show", the month combo is replaced by four quarter entries and the caption
                ' changes to a period label.
                Select Case GetSetting("CalendarType", "Hide")
                    Case "Show"
                        ComboBoxEditMonth.Properties.Items.Clear()
                        ComboBoxEditMonth.Properties.Items.AddRange(New String() {"اول سال", "دوم سال", "سوم سال", "چهارم سال"})
                        ' The two characters at position 5 are the month. For example, "05" falls
                        ' in the second group and selects quarter index 1.
                        Select Case todayText.Substring(5, 2)
                            Case "01", "02", "03"
                                ComboBoxEditMonth.SelectedIndex = 0
                            Case "04", "05", "06"
                                ComboBoxEditMonth.SelectedIndex = 1
                            Case "07", "08", "09"
                                ComboBoxEditMonth.SelectedIndex = 2
                            Case "10", "11", "12"
                                ComboBoxEditMonth.SelectedIndex = 3
                        End Select
                        lciMonthlyCharge.Text = "دوره مالی"
                    Case Else
                        Dim lastSlash As Integer = todayText.LastIndexOf("/")
                        Dim firstSlash As Integer = todayText.IndexOf("/")
                        ' The text between the first and last slash is converted to a number and
                        ' reduced by one. For example, month "07" selects index 6.
                        ComboBoxEditMonth.SelectedIndex = todayText.Substring(firstSlash + 1, lastSlash - firstSlash - 1) - 1
                End Select
            End If

            ' The toggles are set from saved settings, which default to "Show". Any Toggled event
            ' raised here only changes column visibility, because _LoadingForm is still True.
            Select Case GetSetting("ShowPortionOfCosts", "Show")
                Case "Show"
                    tsShowPortionOfCosts.IsOn = True
                Case Else
                    tsShowPortionOfCosts.IsOn = False
            End Select
            Select Case GetSetting("ShowUnitPersenalAssets", "Show")
                Case "Show"
                    tsShowUnitAssets.IsOn = True
                Case Else
                    tsShowUnitAssets.IsOn = False
            End Select
            ' Cleared only after every default is in place, so later toggles are saved.
            _LoadingForm = False
        Catch ex As Exception
            XtraMessageBox.Show(String.Format(form_error, alert_error, ex.Message), alert, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCreateList_Click(sender As Object, e As EventArgs) Handles btnCreateList.Click
        ' Without a year, nothing is queried.
        If txtYear.Text = "" Then
            XtraMessageBox.Show("سال را وارد کنید", "اطلاعات", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Exit Sub
        End If
        ' The wait dialog is hidden in the Catch before the error box appears, and closed after
        ' either path.
        Dim ws As New DevExpress.Utils.WaitDialogForm("در حال پردازش ...", "لطفا صبر نمایید.")
        Try
            Dim hasPortionOfCosts As Boolean = False, hasUnitAssets As Boolean = False
            Dim lstGroupId As New List(Of Integer)
            lstGroupId.Add(GroupId)
            Dim selectedmonth As String
            ' In quarter mode the index maps to the quarter's first month (index 2 gives 2*3+1 =
            ' 7). Otherwise it is index + 1.
            If GetSetting("CalendarType", "Hide") = "Show" Then
                selectedmonth = ComboBoxEditMonth.SelectedIndex * 3 + 1
            Else
                selectedmonth = ComboBoxEditMonth.SelectedIndex + 1
            End If
            ' selectedmonth is a string, so "7" is padded to "07" and yearmon becomes "year/07".
            If selectedmonth.Length = 1 Then selectedmonth = "0" & selectedmonth
            yearmon = String.Format("{0}/{1}", txtYear.EditValue, selectedmonth)
            ' ym keeps this unshifted period for the unit asset lookup further down.
            ym = yearmon
            Dim MonthlyChargeRegisterDate As String
            ' The register date is used as both the start and end of the dues filter and as the
            ' residence lookup date. The Hijri branch converts the first day of the Hijri month to
            ' a Persian date. The other branch appends the day text returned for the
            ' MonthlyChargeRegisterDay setting, which defaults to 0.
            If useHijriCalendar Then
                MonthlyChargeRegisterDate = PersianTools.GetPersianDateFromHijri(yearmon + "/01")
            Else
                MonthlyChargeRegisterDate = yearmon + Functions.GetMonthlyChargeRegisterDayOf(CInt(GetSetting("MonthlyChargeRegisterDay", "0")), yearmon)
            End If
            ' Units of the selected group, whatever their empty status. Rows are produced only for
            ' units in this list.
            Dim lstUnits As List(Of Unit) = Units.GetUnitsOfGroup(GroupSelector1.EditValue, EmptyStatus.All, GetConnection.ConnectionString)
            Dim DuesTable As DataTable
            ' A selected group above 1 is passed into the filter. Otherwise 0 goes in that
            ' position. Either way the dues are grouped by unit.
            If GroupSelector1.EditValue > 1 Then
                DuesTable = Dues.GetDuesAsDataTable(Dues.GetDuesFilter(0, New List(Of Integer), 0, MonthlyChargeRegisterDate, MonthlyChargeRegisterDate, New List(Of Integer), lstGroupId, False, "", "", GroupSelector1.EditValue, 0),
                                             "", "", GetConnection.ConnectionString, False, False, False, GroupByType.Unit, True, False, False, True, PayStatus.All, "", "", ChequeStatus.All, 0, False)
            Else
                DuesTable = Dues.GetDuesAsDataTable(Dues.GetDuesFilter(0, New List(Of Integer), 0, MonthlyChargeRegisterDate, MonthlyChargeRegisterDate, New List(Of Integer), lstGroupId, False, "", "", 0, 0),
                                       "", "", GetConnection.ConnectionString, False, False, False, GroupByType.Unit, True, False, False, True, PayStatus.All, "", "", ChequeStatus.All, 0, False)
            End If
            'Divide monthly charge
            Dim dividebefor As Boolean = False
            ' With one group, formula 1 is read. Otherwise the formula of the first group returned
            ' by GetGroups is read. Its UnitPortionOfCostsBasedOnPastMonth flag moves the cost
            ' lookups back one month.
            If GroupSelector1.GetGroupsCount() = 1 Then
                If MonthlyChargeFormula.GetFormula(1, GetConnection.ConnectionString).UnitPortionOfCostsBasedOnPastMonth Then dividebefor = True
            Else
                If MonthlyChargeFormula.GetFormula(Groups.GetGroups(GetConnection.ConnectionString, 1)(0).Id, GetConnection.ConnectionString).UnitPortionOfCostsBasedOnPastMonth Then dividebefor = True
            End If
            If dividebefor Then
                ' The first entry wraps to month 12 of the previous year: Y/01 becomes (Y-1)/12.
                ' In quarter mode this also holds for the first quarter. Other quarters step back
                ' from their first month, so 04 becomes 03.
                If ComboBoxEditMonth.SelectedIndex = 0 Then
                    yearmon = String.Format("{0}/{1}", Convert.ToInt32(txtYear.EditValue) - 1, 12)
                Else
                    selectedmonth = CInt(selectedmonth) - 1
                    If selectedmonth.Length = 1 Then selectedmonth = "0" & selectedmonth
                    yearmon = String.Format("{0}/{1}", txtYear.EditValue, selectedmonth)
                End If
            End If
            'Prepare Gird table
            dt = New DataTable
            ' Floor and CoStage are both filled from the unit's Stage. Columns added without a
            ' type hold strings.
            dt.Columns.Add("Floor", GetType(Integer))
            dt.Columns.Add("UnitName")
            dt.Columns.Add("Metraj", GetType(Single))
            dt.Columns.Add("PersonCount", GetType(Integer))
            dt.Columns.Add("CoStage", GetType(Double))
            dt.Columns.Add("IsEmptyUnit", GetType(Boolean))
            dt.Columns.Add("PersonName")
            dt.Columns.Add("Amount", GetType(Double))
            dt.Columns.Add("PortionOfCosts")
            dt.Columns.Add("UnitAssets")
            dt.Columns.Add("GroupId", GetType(Integer))
            dt.Columns.Add("Paid", GetType(Boolean))

            ' The cost divisions and costs are fetched once for the possibly shifted month and
            ' filtered per person inside the loop. Costs are read from day 01 to day 31 of that
            ' month, passed as date text.
            Dim _DtDivision As DataTable = CostDivisionByParameter.GetPortionsOf(GetConnection.ConnectionString, CostID:=0, UnitId:=0, MonthYear:=yearmon, PersonId:=0, unitRentalId:=0, status:=DivisionStatus.Active, payedfromfund:=False, groupbytype:=GroupByType.Unit)
            Dim _dtCost As DataTable = CostsAndPayments.GetCosts(New List(Of Integer), New List(Of Integer), GetConnection.ConnectionString, False, False, 0, yearmon + "/01", yearmon + "/31", 0, DivisionStatus.All)
            ' The assets charged in the chosen month (or quarter's first month): ym is yearmon before
            ' the costs' move to the month before.
            Dim _dtUnitAssets As DataTable = UnitAssets.ListOfUnitAssetChargeDetail(ym, GetConnection.ConnectionString)
            ' Asset type rows, used to turn an asset's UnitAssetType id into its Title.
            Dim _list As DataTable = UnitAssetTypes.List(GetConnection.ConnectionString)
            Dim paidCount As Integer = 0
            For Each itemunit As Unit In lstUnits
                ' Narrows the dues to this unit. ToTable copies the filtered rows, so the shared
                ' view can be refiltered for the next unit.
                DuesTable.DefaultView.RowFilter = "UnitId=" & itemunit.Id
                Dim DuesAsDatatable As DataTable = DuesTable.DefaultView.ToTable()
                ' This unit's residence records as of the register date, narrowed to each dues
                ' person below.
                Dim StayedTable As DataTable = ResidenceRecords.GetList(itemunit.Id, GetConnection.ConnectionString, True, MonthlyChargeRegisterDate, 0)
                For Each rowdues As DataRow In DuesAsDatatable.Rows
                    Dim newrow As DataRow = dt.NewRow()
                    newrow("GroupId") = itemunit.GroupId
                    newrow("Floor") = itemunit.Stage
                    newrow("UnitName") = itemunit.UnitName
                    newrow("Metraj") = itemunit.Metraj
                    newrow("CoStage") = itemunit.Stage
                    StayedTable.DefaultView.RowFilter = "PersonId=" & rowdues("PersonId")
                    Dim currentStayed As DataTable = StayedTable.DefaultView.ToTable
                    ' The first matching residence row supplies PersonCount, and ResidenceType 4
                    ' marks the unit as empty. With no record, the count is 0 and the unit is not
                    ' marked empty.
                    If currentStayed.Rows.Count > 0 Then
                        newrow("PersonCount") = currentStayed.Rows(0)("PersonCount")
                        If currentStayed.Rows(0)("ResidenceType") = 4 Then
                            newrow("IsEmptyUnit") = True
                        Else
                            newrow("IsEmptyUnit") = False
                        End If
                    Else
                        newrow("PersonCount") = 0
                        newrow("IsEmptyUnit") = False
                    End If
                    newrow("PersonName") = rowdues("PersonName")
                    newrow("Amount") = rowdues("Amount")
                    newrow("Paid") = rowdues("Paid")
                    ' Counts paid dues rows for the footer summary of the Paid column.
                    If newrow("Paid") = True Then paidCount += 1

                    _DtDivision.DefaultView.RowFilter = "PersonId=" & rowdues("PersonId")
                    Dim _Dt As DataTable = _DtDivision.DefaultView.ToTable
                    Dim _PortionOfCosts As String = ""
                    ' Builds text such as "Title:1,500, Title:200". Each division row's CostId
                    ' finds its cost row, which supplies the chapter title. The amount is
                    ' formatted with digit grouping and no decimals.
                    For Each itemrow As DataRow In _Dt.Rows
                        If _PortionOfCosts.Length > 0 Then _PortionOfCosts &= ", "

                        _dtCost.DefaultView.RowFilter = "CostId=" & itemrow("CostId")
                        Dim _DtCostChild As DataTable = _dtCost.DefaultView.ToTable

                        _PortionOfCosts &= _DtCostChild.Rows(0)("CostsChapterTitle") & ":" & Convert.ToDouble(itemrow("Amount")).ToString("n0")
                    Next
                    ' One non-empty row is enough to mark the portion column as having data.
                    If _PortionOfCosts.Length > 0 Then
                        hasPortionOfCosts = True
                    End If
                    newrow("PortionOfCosts") = _PortionOfCosts

                    _dtUnitAssets.DefaultView.RowFilter = "PersonId=" & rowdues("PersonId")
                    Dim _dtUnitAssetChild As DataTable = _dtUnitAssets.DefaultView.ToTable
                    Dim _UnitAssets As String = ""
                    ' Each asset becomes "Title:Number:Amount", joined with commas. The title
                    ' comes from the asset type row whose ID matches.
                    For Each itemrow As DataRow In _dtUnitAssetChild.Rows
                        If _UnitAssets.Length > 0 Then _UnitAssets &= ", "
                        _UnitAssets &= _list.Select("ID=" & itemrow("UnitAssetType"), "")(0)("Title") & ":" & itemrow("Number") & ":" & Convert.ToDouble(itemrow("Amount")).ToString("n0")
                    Next
                    If _UnitAssets.Length > 0 Then
                        hasUnitAssets = True
                    End If
                    newrow("UnitAssets") = _UnitAssets

                    dt.Rows.Add(newrow)
                Next
            Next
            ' If no row has any portion or asset text, the matching switch is turned off, which
            ' hides its column. Switches are only turned off here, never on. Because loading has
            ' finished, the Toggled handler also stores "Hide".
            If hasPortionOfCosts = False Then
                tsShowPortionOfCosts.IsOn = False
            End If
            If hasUnitAssets = False Then
                tsShowUnitAssets.IsOn = False
            End If
            grdResult.DataSource = dt
            colPaid.Summary.Clear()
            ' The custom summary shows the paidCount computed during the loop instead of a value
            ' computed by the grid.
            colPaid.Summary.Add(DevExpress.Data.SummaryItemType.Custom, "Paid", "پرداختی:" & paidCount)
            grdviewList.BestFitColumns()
        Catch ex As Exception
            ws.Hide()
            XtraMessageBox.Show(String.Format(form_error, alert_error, ex.Message), alert, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        ws.Close()
    End Sub

    Private Sub ComboBoxEditMonth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEditMonth.SelectedIndexChanged
        ' Any change to the chosen period makes the shown list stale, so it is emptied.
        ClearGridView()
    End Sub

    Private Sub txtYear_TextChanged(sender As Object, e As EventArgs) Handles txtYear.TextChanged
        ClearGridView()
    End Sub

    Private Sub rptListCharge_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stores the window state under the "rptListCharge" value: "Max" when maximized, otherwise
        ' "width,height".
        Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(path)
            If Me.WindowState = FormWindowState.Maximized Then
                regKey.SetValue("rptListCharge", "Max")
            Else
                regKey.SetValue("rptListCharge", String.Format("{0},{1}", Me.Width, Me.Height))
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Group 0 can mix groups, so the group column is shown and placed first.
    ''' </summary>
    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        ClearGridView()
        If GroupSelector1.EditValue = 0 Then
            colGroupId.Visible = True
            colGroupId.VisibleIndex = 0
        Else
            colGroupId.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Saves the new state for the logged-in user and then rereads every setting value. The column
    ''' is placed directly after Amount.
    ''' </summary>
    Private Sub tsShowPortionOfCosts_Toggled(sender As Object, e As EventArgs) Handles tsShowPortionOfCosts.Toggled
        If _LoadingForm = False Then
            If tsShowPortionOfCosts.IsOn = True Then
                Settings.SetSettingValue("ShowPortionOfCosts", "Show", loginform.UserId, GetConnection.ConnectionString)
            Else
                Settings.SetSettingValue("ShowPortionOfCosts", "Hide", loginform.UserId, GetConnection.ConnectionString)
            End If
            A.l.LastReadSettings = Settings.GetAllSettingValues(GetConnection.ConnectionString)
        End If
        If tsShowPortionOfCosts.IsOn = True Then
            colPortionOfCosts.Visible = True
            colPortionOfCosts.VisibleIndex = colAmount.VisibleIndex + 1
        Else
            colPortionOfCosts.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Taking Paid's current index places the assets column just before Paid.
    ''' </summary>
    Private Sub tsShowUnitAssets_Toggled(sender As Object, e As EventArgs) Handles tsShowUnitAssets.Toggled
        If _LoadingForm = False Then
            If tsShowUnitAssets.IsOn = True Then
                Settings.SetSettingValue("ShowUnitPersenalAssets", "Show", loginform.UserId, GetConnection.ConnectionString)
            Else
                Settings.SetSettingValue("ShowUnitPersenalAssets", "Hide", loginform.UserId, GetConnection.ConnectionString)
            End If
            A.l.LastReadSettings = Settings.GetAllSettingValues(GetConnection.ConnectionString)
        End If
        If tsShowUnitAssets.IsOn = True Then
            colUnitAssets.Visible = True
            colUnitAssets.VisibleIndex = colPaid.VisibleIndex
        Else
            colUnitAssets.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' For a selected group above 1, the title also carries the group name and the formula text,
    ''' and 150 is passed instead of 100. The last argument is True when either detail column is
    ''' visible.
    ''' </summary>
    Private Sub DropDownButtonPrint_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        If GroupSelector1.EditValue > 1 Then
            A.l.ShowPrintPreview(grdResult, GetSetting("telephone") + mah + ComboBoxEditMonth.Text + sal + txtYear.Text + ", " & GroupSelector1.GetSelectedGroupName() & ", " & "سال مالی" & MonthlyChargeFormula.GetFormulaAsText(MonthlyChargeFormula.GetFormula(GroupSelector1.EditValue, GetConnection.ConnectionString)), 150, colPortionOfCosts.Visible Or colUnitAssets.Visible)
        Else
            A.l.ShowPrintPreview(grdResult, GetSetting("telephone") + mah + ComboBoxEditMonth.Text + sal + txtYear.Text, 100, colPortionOfCosts.Visible Or colUnitAssets.Visible)
        End If
    End Sub
    ''' <summary>
    ''' Exports the grid in its current state, including filters and visible columns, to the chosen
    ''' xlsx file.
    ''' </summary>
    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub
    ''' <summary>
    ''' Binding a fresh empty table drops the previous rows and columns from the grid.
    ''' </summary>
    Private Sub ClearGridView()
        dt = New DataTable
        grdResult.DataSource = dt
    End Sub
End Class
