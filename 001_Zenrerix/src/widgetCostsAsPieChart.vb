' Shows a cost chart that sums FinalLasted from the Cost table over a chosen date range,
' optionally filtered by cost type and grouped by one of three columns. LoadCostsCharts does the
' central work: it builds the SQL WHERE clause from the range combo, runs the query, and binds the
' rows to whichever of the chart's two series the stored ChartType setting makes visible. The
' combo, button and click handlers save user settings, refresh the HelpersS.Settings cache and
' call LoadCostsCharts again. Clicking a chart point opens the rptHazineh report, preset with the
' same date range and the cost kinds behind that point.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports Zenrerix.Core
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports Persia
Public Class widgetCostsAsPieChart

    ''' <summary>
    ''' Stays True until the first LoadCostsCharts call has restored the saved combo index. This
    ''' lets cmbCostsChart_SelectedIndexChanged ignore the programmatic index change, so that change
    ''' is neither saved back nor loaded twice.
    ''' </summary>
    Dim _IsFirstLoad As Boolean = True
    ''' <summary>
    ''' Shared and read-only, so every crosshair draw on every instance reuses one Font object
    ''' instead of building a new one.
    ''' </summary>
    Private Shared ReadOnly crosshairFont As New Font("Tahoma", 9.75F, FontStyle.Regular)

    ''' <summary>
    ''' Indexes 0–4 are computed ranges: the index is saved for the user and the chart is reloaded
    ''' at once. Index 5 or higher only shows the From/To pickers, and the chart waits for the
    ''' refresh button.
    ''' </summary>
    Private Sub cmbCostsChart_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbCostsChart.SelectedIndexChanged
        If _IsFirstLoad Then Exit Sub
        If cmbCostsChart.SelectedIndex < 5 Then
            lciExpChartFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            lciExpChartTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            Access.Settings.SetSettingValue("ExpeChartChartIndex", cmbCostsChart.SelectedIndex, A.k.UserId, HelpersS.DatabaseConnection.ConnectionString)
            ' Reloads the settings cache after the write, so later HelpersS.GetSettingValue calls
            ' do not read the old index.
            HelpersS.Settings = Access.Settings.GetAllSettingValues(HelpersS.DatabaseConnection.ConnectionString)
            LoadCostsCharts()
        Else
            lciExpChartFrom.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciExpChartTo.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If
    End Sub

    ''' <summary>
    ''' ForPrint only turns on the print layout. Passing False never hides it again once it has been
    ''' shown.
    ''' </summary>
    Public Sub LoadCostsCharts(Optional ByVal ForPrint As Boolean = False)
        If _IsFirstLoad Then
            'Load Chart Setting
            cmbCostsChart.SelectedIndex = Convert.ToInt32(HelpersS.GetSettingValue("ExpeChartChartIndex", "1"))
            Dim ExpChartTopNCount As Integer = Convert.ToInt32(HelpersS.GetSettingValue("widgetCostsAsPieChartCount", "5"))
            spnExpChartTopNCount.Value = ExpChartTopNCount
            _IsFirstLoad = False
        End If


        If ForPrint Then
            lciPrint.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
            lciExpand.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        End If
        ' A stored value of "ستونی" shows series 0, and any other value shows series 1.
        ' btnChangeType_Click writes only "ستونی" or "دایره ای".
        Dim chartType = HelpersS.GetSettingValue("ChartType", "ستونی")
        Select Case chartType
            Case "ستونی"
                ChartCosts.Series(0).Visible = True
                ChartCosts.Series(1).Visible = False
            Case Else
                ChartCosts.Series(0).Visible = False
                ChartCosts.Series(1).Visible = True
        End Select

        ' A new connection is made on each call and is closed in the Finally block whether the
        ' query succeeds or throws.
        Dim connection As New OleDbConnection(HelpersS.DatabaseConnection.ConnectionString)
        Dim cmd As New OleDbCommand With {.Connection = connection, .CommandType = CommandType.Text}
        Try

            Dim _DataTable As DataTable

            If connection.State = ConnectionState.Closed Then connection.Open()
            _DataTable = New DataTable

            Dim aryReceived As OleDbDataReader
            Dim whereClause As String = ""
            Dim whereClauseChart As String = ""
            ' Keeps the first seven characters of today's Persian date. Later code reads the year
            ' from characters 0–3 and the month from characters 5–6, and parses them with
            ' Convert.ToInt16.
            Dim TodayDateStr As String = PersianWord.ConvertToLatinNumber(Calendar.ConvertToPersian(Date.Today).ToString("").Substring(0, 7))
            If TodayDateStr.Substring(6) = "32" Then TodayDateStr = TodayDateStr.Substring(0, 5) + "0" + TodayDateStr.Substring(5, 1)
            whereClauseChart = String.Format("CostDate like '{0}%'", TodayDateStr)
            ' Index 0 matches CostDate rows that start with the current year/month prefix. Index 1
            ' matches only the four-digit year prefix.
            Select Case cmbCostsChart.SelectedIndex
                Case 0 'سال جاری
                    whereClause = String.Format("CostDate like '{0}%'", TodayDateStr)
                Case 1 'ماه جاری
                    whereClause = String.Format("CostDate like '{0}%'", TodayDateStr.Substring(0, 4))
                Case 2 'سه ماه چهارم
                    Dim Yr As String = "", Mn As String = ""
                    ' This is a string comparison of the two-digit month. For example, with today
                    ' at 1402/07, Mn = 7 − 2 = "5", padded to "05", which gives the range
                    ' 1402/05/01 to 1402/07/31.
                    If TodayDateStr.Substring(5, 2) >= "05" Then
                        Yr = TodayDateStr.Substring(0, 4)
                        Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) - 2
                        If Mn.Length = 1 Then Mn = "0" + Mn
                    Else
                        Yr = Convert.ToInt16(TodayDateStr.Substring(0, 4)) - 1
                        Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) + 12 - 2
                        If Mn.Length = 1 Then Mn = "0" + Mn
                    End If
                    whereClause = String.Format("(CostDate >= '{0}/{1}/01' and CostDate <= '{2}/31') ", Yr, Mn, TodayDateStr)
                Case 3 'سه ماه سوم
                    Dim Yr As String = "", Mn As String = ""
                    ' For example, with today at 1402/09, Mn = 9 − 5 = "04", which gives CostDate
                    ' from 1402/04/01 to 1402/09/31.
                    If TodayDateStr.Substring(5, 2) >= "08" Then
                        Yr = TodayDateStr.Substring(0, 4)
                        Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) - 5
                        If Mn.Length = 1 Then Mn = "0" + Mn
                    Else
                        Yr = Convert.ToInt16(TodayDateStr.Substring(0, 4)) - 1
                        Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) + 12 - 5
                        If Mn.Length = 1 Then Mn = "0" + Mn
                    End If
                    whereClause = String.Format("(CostDate >= '{0}/{1}/01' and CostDate <= '{2}/31') ", Yr, Mn, TodayDateStr)
                Case 4 'سه ماه دوم
                    Dim Yr As String = "", Mn As String = ""
                    ' For example, with today at 1402/12, Mn = 12 − 11 = "01", which gives the
                    ' range 1402/01/01 to 1402/12/31.
                    If TodayDateStr.Substring(5, 2) >= "11" Then
                        Yr = TodayDateStr.Substring(0, 4)
                        Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) - 11
                        If Mn.Length = 1 Then Mn = "0" + Mn
                    Else
                        Yr = Convert.ToInt16(TodayDateStr.Substring(0, 4)) - 1
                        Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) + 12 - 11
                        If Mn.Length = 1 Then Mn = "0" + Mn
                    End If
                    whereClause = String.Format("(CostDate >= '{0}/{1}/01' and CostDate <= '{2}/31') ", Yr, Mn, TodayDateStr)
                Case 5 'سه ماه اول
                    Dim Yr As String = "", Mn As String = ""
                    If TodayDateStr.Substring(5, 2) >= "11" Then
                        Yr = TodayDateStr.Substring(0, 4)
                        Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) - 11
                        If Mn.Length = 1 Then Mn = "0" + Mn
                    Else
                        Yr = Convert.ToInt16(TodayDateStr.Substring(0, 4)) - 1
                        Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) + 12 - 11
                        If Mn.Length = 1 Then Mn = "0" + Mn
                    End If
                    ' OleDb binds ? placeholders by position, not by name. The From parameter must
                    ' therefore be added before the To parameter, and these two must be the only
                    ' parameters on the command.
                    whereClause = "(CostDate >= ? and CostDate <= ?) "
                    cmd.Parameters.AddWithValue("@CostDateFrom", PersianDatePickerExpChartFrom.PersianText.Text)
                    cmd.Parameters.AddWithValue("@CostDateTo", PersianDatePickerExpChartTo.PersianText.Text)
            End Select
            whereClause = whereClause + " and Status < 6"

            ' EditValue is compared late-bound. A value of 0 or less means no cost-type filter is
            ' applied.
            If cmbCostType.EditValue > 0 Then
                whereClause &= " and CostType = " & cmbCostType.EditValue
            End If
            ' Each query aliases its columns to ArgumentField and ValueField, which are the member
            ' names the series bind to below. If the index is outside 0–2, CommandText stays
            ' empty, ExecuteReader throws, and the error goes to the Catch block.
            Select Case cmbGroupBy.SelectedIndex
                Case 0 'صورتحساب
                    cmd.CommandText = String.Format("SELECT [InvoiceTitle] as ArgumentField, Sum(FinalLasted) as ValueField FROM Cost WHERE {0} GROUP BY [InvoiceTitle]", whereClause)
                Case 1 'گرفته شده از
                    cmd.CommandText = String.Format("SELECT [ReceivedByName] as ArgumentField, Sum(FinalLasted) as ValueField FROM Cost WHERE {0} GROUP BY [ReceivedByName]", whereClause)
                Case 2 'نوع
                    cmd.CommandText = String.Format("SELECT [CostKindTitle] as ArgumentField, Sum(FinalLasted) as ValueField FROM Cost WHERE {0} GROUP BY [CostKindTitle]", whereClause)
            End Select

            aryReceived = cmd.ExecuteReader
            _DataTable.Load(aryReceived)

            ' This picks the series that the Select above made visible. It uses the spinner value
            ' as the number of top points to show.
            If chartType = "دایره ای" Then
                ChartCosts.Series(1).TopNOptions.Count = spnExpChartTopNCount.EditValue
                ' Each chart change is passed to SafeSize as its own lambda. The data source is
                ' set before the member names and RefreshData.
                SafeSize(ChartCosts, Sub() ChartCosts.Series(1).DataSource = _DataTable)
                SafeSize(ChartCosts, Sub() ChartCosts.Series(1).ArgumentDataMember = "ArgumentField")
                SafeSize(ChartCosts, Sub() ChartCosts.Series(1).ValueDataMembers(0) = "ValueField")
                SafeSize(ChartCosts, Sub() ChartCosts.Series(1).LegendPointOptions.PointView = PointView.Argument)
                SafeSize(ChartCosts, Sub() ChartCosts.RefreshData())
            Else
                ChartCosts.Series(0).TopNOptions.Count = spnExpChartTopNCount.EditValue
                SafeSize(ChartCosts, Sub() ChartCosts.Series(0).DataSource = _DataTable)
                SafeSize(ChartCosts, Sub() ChartCosts.Series(0).ArgumentDataMember = "ArgumentField")
                SafeSize(ChartCosts, Sub() ChartCosts.Series(0).ValueDataMembers(0) = "ValueField")
                SafeSize(ChartCosts, Sub() ChartCosts.Series(0).LegendPointOptions.PointView = PointView.Argument)
                SafeSize(ChartCosts, Sub() ChartCosts.RefreshData())
            End If
        Catch ex As Exception
            ' Any failure in opening, querying or binding ends in this message box. The chart
            ' keeps its earlier data.
            Dim msgDlgResult As DialogResult = XtraMessageBox.Show(String.Format("{0}: {1}", "Error", ex.Message), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the top-N count for the user and reloads the chart. Both Case branches make the same
    ''' call.
    ''' </summary>
    Private Sub btnRefreshCostsChart_Click(sender As System.Object, e As System.EventArgs) Handles btnRefreshCostsChart.Click
        Access.Settings.SetSettingValue("widgetCostsAsPieChartCount", spnExpChartTopNCount.Value, A.k.UserId, HelpersS.DatabaseConnection.ConnectionString)
        HelpersS.Settings = Access.Settings.GetAllSettingValues(HelpersS.DatabaseConnection.ConnectionString)
        Dim ChartType = HelpersS.GetSettingValue("ChartType", "ستونی")
        Select Case ChartType
            Case "ستونی"
                LoadCostsCharts()
            Case Else
                LoadCostsCharts()
        End Select
    End Sub

    ''' <summary>
    ''' The print title adds the picker dates for the custom range, index 5, and the combo's item
    ''' text for any other range.
    ''' </summary>
    Private Sub btnPrintCostsChart_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintCostsChart.Click
        Dim ExportTitle As String = ""
        If cmbCostType.EditValue > 0 Then
            ExportTitle = cmbCostType.SelectedItem.ToString & " " & "مهمترین هزینه ها"
        Else
            ExportTitle = "مهمترین هزینه ها"
        End If
        If cmbCostsChart.SelectedIndex = 5 Then
            ExportTitle = ExportTitle & " - از تاریخ " & PersianDatePickerExpChartFrom.PersianText.Text & " تا " & PersianDatePickerExpChartTo.PersianText.Text
        Else
            ExportTitle = ExportTitle & " - گزارش " + cmbCostsChart.SelectedItem.ToString
        End If
        A.l.ShowPrintPreview(ChartCosts, "widgetCostsAsPieChart" + ExportTitle, 100, True)
    End Sub

    ''' <summary>
    ''' Does nothing unless Access.Security.GetAccess allows the current role for 15. A click on the
    ''' point labelled "سایر موارد" opens no report.
    ''' </summary>
    Private Sub ChartCosts_ObjectSelected(sender As System.Object, e As HotTrackEventArgs) Handles ChartCosts.ObjectSelected
        If Not Access.Security.GetAccess(A.k.UserRole, 15, HelpersS.DatabaseConnection.ConnectionString) Then Exit Sub
        If TypeOf e.AdditionalObject Is SeriesPoint Then
            Dim Argument As String = CType(e.AdditionalObject, SeriesPoint).Argument
            If Argument <> "سایر موارد" Then
                Dim TodayDateStr As String = PersianWord.ConvertToLatinNumber(Calendar.ConvertToPersian(Date.Today).ToString("").Substring(0, 7))
                If TodayDateStr.Substring(6) = "32" Then TodayDateStr = TodayDateStr.Substring(0, 5) + "0" + TodayDateStr.Substring(5, 1)
                Dim DateFrom = ""
                Dim DateTo = ""

                ' These dates reach the report rather than SQL. Values of seven characters
                ' ("yyyy/mm") are finished with a day further down. Cases 2–4 repeat the month
                ' arithmetic of LoadCostsCharts, so the report's DateFrom matches the chart's
                ' lower bound.
                Select Case cmbCostsChart.SelectedIndex
                    Case 0 'سال جاری
                        DateFrom = TodayDateStr
                        DateTo = TodayDateStr
                    Case 1 'ماه جاری
                        ' Gives yyyy/01 to yyyy/12, which the padding below turns into yyyy/01/01
                        ' to yyyy/12/30.
                        DateFrom = TodayDateStr.Substring(0, 5) + "01"
                        DateTo = TodayDateStr.Substring(0, 5) + "12"
                    Case 2 'سه ماه چهارم
                        DateTo = TodayDateStr
                        Dim Yr As String = "", Mn As String = ""
                        If TodayDateStr.Substring(5, 2) >= "05" Then
                            Yr = TodayDateStr.Substring(0, 4)
                            Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) - 2
                            If Mn.Length = 1 Then Mn = "0" + Mn
                        Else
                            Yr = Convert.ToInt16(TodayDateStr.Substring(0, 4)) - 1
                            Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) + 12 - 2
                            If Mn.Length = 1 Then Mn = "0" + Mn
                        End If
                        DateFrom = String.Format("{0}/{1}/01", Yr, Mn)
                    Case 3 'سه ماه سوم
                        DateTo = TodayDateStr
                        Dim Yr As String = "", Mn As String = ""
                        If TodayDateStr.Substring(5, 2) >= "08" Then
                            Yr = TodayDateStr.Substring(0, 4)
                            Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) - 5
                            If Mn.Length = 1 Then Mn = "0" + Mn
                        Else
                            Yr = Convert.ToInt16(TodayDateStr.Substring(0, 4)) - 1
                            Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) + 12 - 5
                            If Mn.Length = 1 Then Mn = "0" + Mn
                        End If
                        DateFrom = String.Format("{0}/{1}/01", Yr, Mn)
                    Case 4 'سه ماه دوم
                        DateTo = TodayDateStr
                        Dim Yr As String = "", Mn As String = ""
                        If TodayDateStr.Substring(5, 2) >= "11" Then
                            Yr = TodayDateStr.Substring(0, 4)
                            Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) - 11
                            If Mn.Length = 1 Then Mn = "0" + Mn
                        Else
                            Yr = Convert.ToInt16(TodayDateStr.Substring(0, 4)) - 1
                            Mn = Convert.ToInt16(TodayDateStr.Substring(5, 2)) + 12 - 11
                            If Mn.Length = 1 Then Mn = "0" + Mn
                        End If
                        DateFrom = String.Format("{0}/{1}/01", Yr, Mn)
                    Case 5 'سه ماه اول
                        DateFrom = PersianDatePickerExpChartFrom.PersianText.Text
                        DateTo = PersianDatePickerExpChartTo.PersianText.Text
                End Select
                Dim rpt = New rptHazineh
                Dim reportsize As String
                ' The size is stored as "width;height" in HKCU\Zenrerix. For example, "800;600"
                ' opens the report at 800 by 600.
                Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("Zenrerix")
                    reportsize = CType(key.GetValue("rptHazineh"), String)
                End Using
                ' A missing value reads as Nothing, which VB string comparison treats as equal to
                ' "". The form then keeps its own size, as it does for "Maximize".
                If reportsize <> "Maximize" And reportsize <> "" Then
                    rpt.WindowState = FormWindowState.Normal
                    rpt.Width = reportsize.Substring(0, reportsize.IndexOf(";"))
                    rpt.Height = reportsize.Substring(reportsize.IndexOf(";") + 1)
                End If
                Select Case cmbGroupBy.SelectedIndex
                    Case 0 'صورتحساب
                        ' Grouping by invoice title passes the clicked argument as the second
                        ' filter. Grouping by receiver, in the next case, passes it as the third
                        ' filter. The Ids of every matching cost kind are preselected in the
                        ' report.
                        Dim costKindList = Access.CostKinds.GetCostKinds(0, Argument, "", ExpenseType.Expense, HelpersS.DatabaseConnection.ConnectionString)
                        Dim costKindIds As New List(Of Integer)
                        For Each costKind As Access.CostKind In costKindList
                            costKindIds.Add(costKind.Id)
                        Next
                        rpt.preSelectedCostKinds = costKindIds
                    Case 1 'گرفته شده از
                        Dim costKindList = Access.CostKinds.GetCostKinds(0, "", Argument, ExpenseType.Expense, HelpersS.DatabaseConnection.ConnectionString)
                        Dim costKindIds As New List(Of Integer)
                        For Each costKind As Access.CostKind In costKindList
                            costKindIds.Add(costKind.Id)
                        Next
                        rpt.preSelectedCostKinds = costKindIds
                    Case 2 'نوع
                        Dim arr = New List(Of Integer)
                        ' Takes the text after the last "-", skipping the dash and the space after
                        ' it. For example, "Rent - 12" yields "12", which is converted implicitly
                        ' to the Integer id.
                        arr.Add(Argument.Substring(Argument.LastIndexOf("-") + 2))
                        rpt.preSelectedCostKinds = arr
                End Select

                ' Finishes a seven-character DateTo with /31 for months below 7 and /30 otherwise.
                ' For example, 1402/03 becomes 1402/03/31 and 1402/08 becomes 1402/08/30. The
                ' comparison converts the month string to a number late-bound.
                If DateFrom.Length = 7 Then DateFrom = DateFrom + "/01"
                If DateTo.Length = 7 Then
                    If DateTo.Substring(5, 2) < 7 Then
                        DateTo = DateTo + "/31"
                    Else
                        DateTo = DateTo + "/30"
                    End If
                End If
                rpt.CostDateFrom = DateFrom
                rpt.CostDateTo = DateTo
                ' The report opens filtered to waiting-for-payment entries and runs its search on
                ' load. It is shown modally and disposed after it closes.
                rpt.payStatus = PayStatus.WaitingForPay
                rpt.SearchAtLoad = True
                rpt.ShowDialog()
                rpt.Dispose()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses the same registry size lookup as the report, under the value "widgetCostsAsPieChart",
    ''' and opens the print form modally.
    ''' </summary>
    Private Sub btnExpand_Click(sender As System.Object, e As System.EventArgs) Handles btnExpand.Click
        Dim rpt = New widgetCostsAsPieChartPrint
        Dim reportsize As String
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("Zenrerix")
            reportsize = CType(key.GetValue("widgetCostsAsPieChart"), String)
        End Using
        If reportsize <> "Maximize" And reportsize <> "" Then
            rpt.WindowState = FormWindowState.Normal
            rpt.Width = reportsize.Substring(0, reportsize.IndexOf(";"))
            rpt.Height = reportsize.Substring(reportsize.IndexOf(";") + 1)
        End If
        rpt.ShowDialog()
        rpt.Dispose()
    End Sub

    ''' <summary>
    ''' Switches the stored ChartType between its two values for this user, refreshes the settings
    ''' cache, and redraws so the other series becomes visible.
    ''' </summary>
    Private Sub btnChangeType_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeType.Click
        Dim chartType = HelpersS.GetSettingValue("ChartType", "ستونی")
        If chartType = "ستونی" Then
            Access.Settings.SetSettingValue("ChartType", "دایره ای", A.k.UserId, HelpersS.DatabaseConnection.ConnectionString)
        Else
            Access.Settings.SetSettingValue("ChartType", "ستونی", A.k.UserId, HelpersS.DatabaseConnection.ConnectionString)
        End If
        HelpersS.Settings = Access.Settings.GetAllSettingValues(HelpersS.DatabaseConnection.ConnectionString)
        LoadCostsCharts()
    End Sub

    ''' <summary>
    ''' Applies the shared font to every crosshair header and label each time the crosshair is
    ''' drawn.
    ''' </summary>
    Private Sub ChartCosts_CustomDrawCrosshair(sender As Object, e As CustomDrawCrosshairEventArgs) Handles ChartCosts.CustomDrawCrosshair
        For Each group As CrosshairElementGroup In e.CrosshairElementGroups
            group.HeaderElement.Font = crosshairFont
            For Each element As CrosshairElement In group.CrosshairElements
                element.LabelElement.Font = crosshairFont
            Next
        Next
    End Sub

    ''' <summary>
    ''' Changing the cost-type filter reloads the chart at once, with no settings write.
    ''' </summary>
    Private Sub cmbCostType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbCostType.SelectedIndexChanged
        LoadCostsCharts()
    End Sub

    ''' <summary>
    ''' Changing the grouping column reloads the chart so that LoadCostsCharts builds the matching
    ''' GROUP BY query.
    ''' </summary>
    Private Sub cmbGroupBy_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGroupBy.SelectedIndexChanged
        LoadCostsCharts()
    End Sub

End Class
