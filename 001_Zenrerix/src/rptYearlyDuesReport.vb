' Builds a yearly dues report in a grid. On load it fills the year list and the group and
' dues-kind selectors. The calculate button fetches a DataTable from
' Core.Access.Reporting.YearlyMonthlyDuesReport for the chosen group, year and dues types and
' kinds, binds it to grdResult and rebuilds the footer summaries. Each month column colM01 to
' colM12 gets three footer lines: its own sum, the matching colMxxPaid total and their difference,
' while colComment gets the same three figures for the whole year. Changing the year or group
' clears the grid and every footer, so old totals do not stay under a new selection. Closing saves
' the window size in the current user's registry, and the grid can be printed or exported to an
' .xlsx file.
Imports Zenrerix.Core
Public Class rptYearlyDuesReport

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The DataTable is bound before any summary is touched, because every footer figure below is
    ''' read from the grid's summary values.
    ''' </summary>
    Private Sub btnCalc_Click(sender As Object, e As EventArgs) Handles btnCalc.Click
        Dim WaitDialogForm1 As DevExpress.Utils.WaitDialogForm
        ' The wait dialog stays up for the whole calculation. Exceptions are caught inside the
        ' method, so the Close at the end runs on both the success and the failure path.
        WaitDialogForm1 = New DevExpress.Utils.WaitDialogForm(A.i.hh(133724),
                             A.i.hh(46922))
        Try
            Dim strResult As MultiDuesKindSelectedItems
            ' One selection object carries both the selected dues types and the selected dues
            ' kinds, and each is passed separately to the report query.
            strResult = MultiDuesKindSelector1.GetSelectedItems

            Dim DtResult As DataTable

            ' CType on cmbYears.Text throws if the box is empty or not numeric. That lands in the
            ' Catch before DataSource is assigned, so the grid keeps whatever it showed before.
            DtResult = Core.Access.Reporting.YearlyMonthlyDuesReport(GroupSelector1.EditValue, CType(cmbYears.Text, Integer), strResult.SelectedDuesTypes, strResult.SelectedDuesKinds, A.l.Connection.ConnectionString)
            grdResult.DataSource = DtResult
            ' colUnit gets three fixed-text custom items, one for each of the three footer lines
            ' that every month column shows beneath it.
            colUnit.Summary.Clear()

            Dim sum As DevExpress.XtraGrid.GridColumnSummaryItem
            sum = colUnit.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(4932), A.i.hh(133767))
            colUnit.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(4932), A.i.hh(73464))
            colUnit.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(4932), A.i.hh(67972))

            Dim iJam01 As Double, iJam00 As Double
            iJam01 = CType(colM01.SummaryItem.SummaryValue, Double)
            colM01.Summary.Clear()
            ' Each month repeats the same pattern: clear, add a Sum item, then add two Custom
            ' items whose display text is a number formatted right here. The second reads
            ' colM01Paid.SummaryItem and the third subtracts it from colM01.SummaryItem. For
            ' example, a month sum of 500 and a paid total of 320 give footer lines of 500, 320
            ' and 180. Because the two custom texts are built once at this point, they keep these
            ' values until the next calculation.
            colM01.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130042), A.i.hh(36875))
            colM01.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130042), (Convert.ToDouble(colM01Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM01.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130042), (Convert.ToDouble(colM01.SummaryItem.SummaryValue) - Convert.ToDouble(colM01Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM02.Summary.Clear()
            ' Months two to twelve follow exactly the same three steps with their own column pair,
            ' so a change to one month has to be repeated in all twelve blocks.
            colM02.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130079), A.i.hh(36875))
            colM02.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130079), (Convert.ToDouble(colM02Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM02.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130079), (Convert.ToDouble(colM02.SummaryItem.SummaryValue) - Convert.ToDouble(colM02Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM03.Summary.Clear()
            colM03.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130099), A.i.hh(36875))
            colM03.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130099), (Convert.ToDouble(colM03Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM03.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130099), (Convert.ToDouble(colM03.SummaryItem.SummaryValue) - Convert.ToDouble(colM03Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM04.Summary.Clear()
            colM04.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130126), A.i.hh(36875))
            colM04.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130126), (Convert.ToDouble(colM04Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM04.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130126), (Convert.ToDouble(colM04.SummaryItem.SummaryValue) - Convert.ToDouble(colM04Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM05.Summary.Clear()
            colM05.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130146), A.i.hh(36875))
            colM05.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130146), (Convert.ToDouble(colM05Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM05.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130146), (Convert.ToDouble(colM05.SummaryItem.SummaryValue) - Convert.ToDouble(colM05Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM06.Summary.Clear()
            colM06.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130179), A.i.hh(36875))
            colM06.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130179), (Convert.ToDouble(colM06Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM06.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130179), (Convert.ToDouble(colM06.SummaryItem.SummaryValue) - Convert.ToDouble(colM06Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))


            colM07.Summary.Clear()
            colM07.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130199), A.i.hh(36875))
            colM07.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130199), (Convert.ToDouble(colM07Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM07.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130199), (Convert.ToDouble(colM07.SummaryItem.SummaryValue) - Convert.ToDouble(colM07Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM08.Summary.Clear()
            colM08.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130219), A.i.hh(36875))
            colM08.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130219), (Convert.ToDouble(colM08Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM08.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130219), (Convert.ToDouble(colM08.SummaryItem.SummaryValue) - Convert.ToDouble(colM08Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM09.Summary.Clear()
            colM09.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130239), A.i.hh(36875))
            colM09.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130239), (Convert.ToDouble(colM09Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM09.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130239), (Convert.ToDouble(colM09.SummaryItem.SummaryValue) - Convert.ToDouble(colM09Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM10.Summary.Clear()
            colM10.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130259), A.i.hh(36875))
            colM10.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130259), (Convert.ToDouble(colM10Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM10.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130259), (Convert.ToDouble(colM10.SummaryItem.SummaryValue) - Convert.ToDouble(colM10Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM11.Summary.Clear()
            colM11.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130279), A.i.hh(36875))
            colM11.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130279), (Convert.ToDouble(colM11Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM11.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130279), (Convert.ToDouble(colM11.SummaryItem.SummaryValue) - Convert.ToDouble(colM11Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            colM12.Summary.Clear()
            colM12.Summary.Add(DevExpress.Data.SummaryItemType.Sum, A.i.hh(130299), A.i.hh(36875))
            colM12.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130299), (Convert.ToDouble(colM12Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))
            colM12.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(130299), (Convert.ToDouble(colM12.SummaryItem.SummaryValue) - Convert.ToDouble(colM12Paid.SummaryItem.SummaryValue)).ToString(A.i.hh(34689)))

            ' colComment is cleared first so the three year-total lines do not pile up on repeated
            ' calculations.
            colComment.Summary.Clear()
            ' Adds the twelve month sums into the year total, and the next statement does the same
            ' for the twelve paid totals.
            iJam01 = Convert.ToDouble(colM01.SummaryItem.SummaryValue) + Convert.ToDouble(colM02.SummaryItem.SummaryValue) + Convert.ToDouble(colM03.SummaryItem.SummaryValue) + Convert.ToDouble(colM04.SummaryItem.SummaryValue) + Convert.ToDouble(colM05.SummaryItem.SummaryValue) + Convert.ToDouble(colM06.SummaryItem.SummaryValue) + Convert.ToDouble(colM07.SummaryItem.SummaryValue) + Convert.ToDouble(colM08.SummaryItem.SummaryValue) + Convert.ToDouble(colM09.SummaryItem.SummaryValue) + Convert.ToDouble(colM10.SummaryItem.SummaryValue) + Convert.ToDouble(colM11.SummaryItem.SummaryValue) + Convert.ToDouble(colM12.SummaryItem.SummaryValue)

            iJam00 = Convert.ToDouble(colM01Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM02Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM03Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM04Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM05Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM06Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM07Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM08Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM09Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM10Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM11Paid.SummaryItem.SummaryValue) + Convert.ToDouble(colM12Paid.SummaryItem.SummaryValue)


            ' Year footer lines are total, paid and their difference, each with a fixed prefix
            ' text. For example, a year total of 6000 and a paid total of 4500 give 6000, 4500 and
            ' 1500.
            colComment.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(31107), A.i.hh(133790) & iJam01.ToString(A.i.hh(34689)))

            colComment.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(31107), A.i.hh(133817) & iJam00.ToString(A.i.hh(34689)))

            colComment.Summary.Add(DevExpress.Data.SummaryItemType.Custom, A.i.hh(31107), A.i.hh(133842) & (iJam01 - iJam00).ToString(A.i.hh(34689)))


            ' Column widths are refitted after binding so they match the new contents and footers.
            Me.GridView1.BestFitColumns()

        Catch ex As Exception
            ' The wait dialog is hidden before the message box so it does not sit over the error.
            WaitDialogForm1.Hide()
            DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        WaitDialogForm1.Close()
    End Sub
    ''' <summary>
    ''' A new year makes the shown figures belong to the old year, so the grid and footers are
    ''' cleared until Calculate is pressed again.
    ''' </summary>
    Private Sub cmbYears_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbYears.SelectedIndexChanged
        ClearDataSources()
    End Sub
    ''' <summary>
    ''' Unbinds the grid and empties the footer collections that btnCalc fills. The colMxxPaid
    ''' columns are not cleared here.
    ''' </summary>
    Private Sub ClearDataSources()
        grdResult.DataSource = Nothing
        colUnit.Summary.Clear()

        colM01.Summary.Clear()
        colM02.Summary.Clear()
        colM03.Summary.Clear()
        colM04.Summary.Clear()
        colM05.Summary.Clear()
        colM06.Summary.Clear()
        colM07.Summary.Clear()
        colM08.Summary.Clear()
        colM09.Summary.Clear()
        colM10.Summary.Clear()
        colM11.Summary.Clear()
        colM12.Summary.Clear()

        colComment.Summary.Clear()
    End Sub

    ''' <summary>
    ''' A group change clears the report for the same reason a year change does.
    ''' </summary>
    Private Sub GroupSelector1_EditValueChanged() Handles GroupSelector1.EditValueChanged
        ClearDataSources()
    End Sub

    ''' <summary>
    ''' True only while the Load handler is running.
    ''' </summary>
    Private bLoading As Boolean = False

    Private Sub rptYearlyDuesReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        bLoading = True
        Try
            ' The auto filter row is shown only when this stored setting equals one particular
            ' value, and is hidden otherwise.
            If A.l.SettingValue(A.i.hh(15823), A.i.hh(15858)) = A.i.hh(15863) Then
                GridView1.OptionsView.ShowAutoFilterRow = True
            Else
                GridView1.OptionsView.ShowAutoFilterRow = False
            End If

            GroupSelector1.LoadData(True, True, 0, False)
            ' With only one group there is nothing to tell apart, so the group column is hidden.
            If GroupSelector1.GetGroupsCount = 1 Then
                colGroup.Visible = False
            End If
            MultiDuesKindSelector1.LoadDuesKinds()

            Dim iStartYear As Integer
            ' The first year of the list comes from the earliest monthly charge recorded in the
            ' database.
            iStartYear = CType(Core.Access.Dues.Get1stMonthlyChargeYear(A.l.Connection.ConnectionString), Integer)

            Dim iEndYear As Integer
            ' The last year is the first four characters of the current date string from
            ' PersianTools.GetPersianDate, parsed as an integer.
            iEndYear = CType(PersianTools.GetPersianDate(Now).Substring(0, 4), Integer)

            cmbYears.Properties.Items.Clear()

            Dim li As Integer
            ' For example, a start of N and an end of N+3 add four entries. If the start is later
            ' than the end, nothing is added.
            For li = iStartYear To iEndYear
                cmbYears.Properties.Items.Add(li)
            Next

            ' Selects the last, most recent year. Setting the index fires SelectedIndexChanged and
            ' so ClearDataSources, which has nothing to clear yet. With an empty list this sets
            ' -1, leaving no selection, and a later Calculate then fails in CType.
            cmbYears.SelectedIndex = cmbYears.Properties.Items.Count - 1

        Catch ex As Exception
            Dim msg As DialogResult
            ' A load error is reported but the form stays open with whatever had loaded before the
            ' failure.
            msg = DevExpress.XtraEditors.XtraMessageBox.Show(String.Format(A.i.hh(1811), A.i.hh(1922), ex.Message), A.i.hh(1927), MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
        bLoading = False
    End Sub

    Private Sub rptYearlyDuesReport_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Both branches write the same registry value name under the same key, so each close
        ' overwrites the last entry. A maximized window stores a fixed value, while any other
        ' window stores its width and height formatted into one string.
        If Me.WindowState = FormWindowState.Maximized Then
            Dim registry = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
            registry.SetValue(A.i.hh(133618), A.i.hh(15789))
            registry.Close()
        Else
            Dim registry = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(A.i.hh(15712))
            registry.SetValue(A.i.hh(133618), String.Format(A.i.hh(15808), Me.Width, Me.Height))
            registry.Close()
        End If

    End Sub

    Private Sub DropDownButtonPrintBill_Click(sender As Object, e As EventArgs) Handles DropDownButtonPrint.Click
        ' The print title combines the selected group name, the selected dues kinds as text and
        ' the chosen year.
        A.l.ShowPrintPreview(grdResult, String.Format(A.i.hh(133869), GroupSelector1.GetSelectedGroupName(), A.i.hh(1922), MultiDuesKindSelector1.GetSelectedItemsAsText(), cmbYears.Text), 100, True)
    End Sub
    Private Sub BarButtonItemExport2Excel_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemExport2Excel.ItemClick
        ' The export runs only when the user confirms a file name in the save dialog.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            grdResult.ExportToXlsx(SaveFileDialog1.FileName)
        End If
    End Sub

End Class
